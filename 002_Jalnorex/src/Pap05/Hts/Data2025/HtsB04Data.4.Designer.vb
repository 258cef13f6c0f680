Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB04Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakuChokagakuRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.ShokyakuChokagakuRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ShokyakuChokagakuRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokyakuChokagakuRyuho() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.ShokyakuChokagakuRyuhoColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ShokyakuChokagakuRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ShokyakuChokagakuRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinFusannyuYakuinKyuyoSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinFusannyuYakuinKyuyoSogaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinFusannyuYakuinKyuyoSogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinFusannyuYakuinKyuyoShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinFusannyuYakuinKyuyoShagaiKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoShagaiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinFusannyuYakuinKyuyoShagaiKingaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinFusannyuYakuinKyuyoShagaiKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoShagaiKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoShagaiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinFusannyuYakuinKyuyoShagaiKingakuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoShagaiKingakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinFusannyuYakuinKyuyoShagaiKingakuKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuYakuinKyuyoShagaiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinFusannyuKousaihiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinFusannyuKousaihiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuKousaihiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinFusannyuKousaihiSogaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinFusannyuKousaihiSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinFusannyuKousaihiSogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuKousaihiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinFusannyuKousaihiShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinFusannyuKousaihiShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuKousaihiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinFusannyuKousaihiShagaiKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinFusannyuKousaihiShagaiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinFusannyuKousaihiShagaiKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuKousaihiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanJiyoTotalSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KasanJiyoTotalSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanJiyoTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanJiyoTotalSogaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KasanJiyoTotalSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KasanJiyoTotalSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanJiyoTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanJiyoTotalRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.KasanJiyoTotalRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanJiyoTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanJiyoTotalRyuho() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KasanJiyoTotalRyuhoColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KasanJiyoTotalRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanJiyoTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanJiyoTotalShagaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanJiyoTotalShagaiKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KasanJiyoTotalShagaiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanJiyoTotalShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanJiyoTotalShagaiKingakuSotogaki() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKingakuSotogakiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KasanJiyoTotalShagaiKingakuSotogaki' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanJiyoTotalShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanJiyoTotalShagaiKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KasanJiyoTotalShagaiKingaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanJiyoTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanTotalSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KasanTotalSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanTotalSogaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KasanTotalSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KasanTotalSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanTotalRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.KasanTotalRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanTotalRyuho() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KasanTotalRyuhoColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KasanTotalRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanTotalShagaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.KasanTotalShagaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanTotalShagaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanTotalShagaiKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB04.KasanTotalShagaiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KasanTotalShagaiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanTotalShagaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanTotalShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.KasanTotalShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanTotalShagaiKingakuSotogaki() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KasanTotalShagaiKingakuSotogakiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KasanTotalShagaiKingakuSotogaki' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanTotalShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KasanTotalShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanTotalShagaiKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KasanTotalShagaiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KasanTotalShagaiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KasanTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokininnyoGenkashokyakugakuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.TokininnyoGenkashokyakugakuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TokininnyoGenkashokyakugakuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokininnyoGenkashokyakugakuSogaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.TokininnyoGenkashokyakugakuSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TokininnyoGenkashokyakugakuSogaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TokininnyoGenkashokyakugakuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokininnyoGenkashokyakugakuRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.TokininnyoGenkashokyakugakuRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TokininnyoGenkashokyakugakuRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokininnyoGenkashokyakugakuRyuho() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.TokininnyoGenkashokyakugakuRyuhoColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TokininnyoGenkashokyakugakuRyuho' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TokininnyoGenkashokyakugakuRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeiJutoJigyoZeiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.NozeiJutoJigyoZeiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.NozeiJutoJigyoZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeiJutoJigyoZeiSogaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.NozeiJutoJigyoZeiSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'NozeiJutoJigyoZeiSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.NozeiJutoJigyoZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeiJutoJigyoZeiRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.NozeiJutoJigyoZeiRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.NozeiJutoJigyoZeiRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeiJutoJigyoZeiRyuho() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.NozeiJutoJigyoZeiRyuhoColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'NozeiJutoJigyoZeiRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.NozeiJutoJigyoZeiRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinFusannyuUketorihaitoSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinFusannyuUketorihaitoSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuUketorihaitoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinFusannyuUketorihaitoSogaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.EkikinFusannyuUketorihaitoSogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinFusannyuUketorihaitoSogaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuUketorihaitoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinFusannyuUketorihaitoShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinFusannyuUketorihaitoShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuUketorihaitoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
