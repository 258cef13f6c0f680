Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKijunTani1() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.BunkatsuKijunTani1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.BunkatsuKijunTani1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKijunTani1() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.BunkatsuKijunTani1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'BunkatsuKijunTani1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.BunkatsuKijunTani1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKijunTani2() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.BunkatsuKijunTani2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.BunkatsuKijunTani2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKijunTani2() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.BunkatsuKijunTani2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'BunkatsuKijunTani2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.BunkatsuKijunTani2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGaikeiKazeiAutoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.GaikeiKazeiAutoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.GaikeiKazeiAutoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaikeiKazeiAutoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.GaikeiKazeiAutoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'GaikeiKazeiAutoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.GaikeiKazeiAutoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGaikeiKazeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.GaikeiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.GaikeiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaikeiKazeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.GaikeiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'GaikeiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.GaikeiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGaikeiKazeiSeisanIgaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.GaikeiKazeiSeisanIgaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.GaikeiKazeiSeisanIgaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaikeiKazeiSeisanIgaiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.GaikeiKazeiSeisanIgaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'GaikeiKazeiSeisanIgaiKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.GaikeiKazeiSeisanIgaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGaikeiKazeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZenkiGaikeiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiGaikeiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGaikeiKazeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.ZenkiGaikeiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZenkiGaikeiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiGaikeiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihonJoyokinGaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ShihonJoyokinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ShihonJoyokinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShihonJoyokinGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ShihonJoyokinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ShihonJoyokinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ShihonJoyokinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihonShihonJoyokinGassanGaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ShihonShihonJoyokinGassanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ShihonShihonJoyokinGassanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShihonShihonJoyokinGassanGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ShihonShihonJoyokinGassanGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ShihonShihonJoyokinGassanGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ShihonShihonJoyokinGassanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaisanShihonJoyokinGaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KaisanShihonJoyokinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KaisanShihonJoyokinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaisanShihonJoyokinGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.KaisanShihonJoyokinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KaisanShihonJoyokinGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KaisanShihonJoyokinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaisanShihonShihonJoyokinGassanGaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KaisanShihonShihonJoyokinGassanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KaisanShihonShihonJoyokinGassanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaisanShihonShihonJoyokinGassanGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.KaisanShihonShihonJoyokinGassanGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KaisanShihonShihonJoyokinGassanGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KaisanShihonShihonJoyokinGassanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanKakuteiTotal() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ChukanKakuteiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ChukanKakuteiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanKakuteiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ChukanKakuteiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ChukanKakuteiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ChukanKakuteiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKenzanSagaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KenzanSagakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KenzanSagakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KenzanSagaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.KenzanSagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KenzanSagaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KenzanSagakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanpzeikinSagaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KanpzeikinSagakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KanpzeikinSagakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanpzeikinSagaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.KanpzeikinSagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KanpzeikinSagaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KanpzeikinSagakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuNendoEra() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NofuNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NofuNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuNendoEra() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsBasicInfo.NofuNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'NofuNendoEra' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NofuNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuNendo() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NofuNendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NofuNendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuNendo() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsBasicInfo.NofuNendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'NofuNendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NofuNendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuNendoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NofuNendoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NofuNendoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuNendoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.NofuNendoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'NofuNendoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NofuNendoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNokigen() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NokigenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Nokigen() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsBasicInfo.NokigenColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'Nokigen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNokigenKakutei() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NokigenKakuteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenKakuteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NokigenKakutei() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsBasicInfo.NokigenKakuteiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'NokigenKakutei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenKakuteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNokigenChukanYotei() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NokigenChukanYoteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenChukanYoteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NokigenChukanYotei() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsBasicInfo.NokigenChukanYoteiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'NokigenChukanYotei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenChukanYoteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNokigenShuseiKoseiKettei() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NokigenShuseiKoseiKetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenShuseiKoseiKetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NokigenShuseiKoseiKettei() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsBasicInfo.NokigenShuseiKoseiKetteiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'NokigenShuseiKoseiKettei' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenShuseiKoseiKetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNokigenOther() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NokigenOtherColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenOtherColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NokigenOther() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsBasicInfo.NokigenOtherColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'NokigenOther' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenOtherColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNokigenNyuryokushinai() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NokigenNyuryokushinaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenNyuryokushinaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NokigenNyuryokushinai() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.NokigenNyuryokushinaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'NokigenNyuryokushinai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NokigenNyuryokushinaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShinkokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NofuShinkokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.NofuShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
