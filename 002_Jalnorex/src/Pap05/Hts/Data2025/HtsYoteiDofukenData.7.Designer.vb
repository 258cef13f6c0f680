Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenRow
        Inherits Global.System.Data.DataRow
        
        Public Property SozeiKojogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.SozeiKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'SozeiKojogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.SozeiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuChihoHojin() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuChihoHojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付地方法人
        '''</summary>
        Public Property NofuChihoHojin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuChihoHojinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuChihoHojin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''前年度から
        '''</summary>
        Public Property ZennendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsYoteiDofuken.ZennendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennendoTo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennendoToColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''前年度まで
        '''</summary>
        Public Property ZennendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsYoteiDofuken.ZennendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHo15no4Zeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.Ho15no4ZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.Ho15no4ZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法15条の4の税額
        '''</summary>
        Public Property Ho15no4Zeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.Ho15no4ZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'Ho15no4Zeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.Ho15no4ZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBikou() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.BikouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.BikouColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''備考
        '''</summary>
        Public Property Bikou() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.BikouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'Bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.BikouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.HtsJimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事務所名
        '''</summary>
        Public Property HtsJimushoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.HtsJimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'HtsJimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.HtsJimushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事務所名区分
        '''</summary>
        Public Property HtsJimushoNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.HtsJimushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'HtsJimushoNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''関与税理士名
        '''</summary>
        Public Property KanyoZeirishiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'KanyoZeirishiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''関与税理士名区分
        '''</summary>
        Public Property KanyoZeirishiNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'KanyoZeirishiNameKbn' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTel() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''関与税理士電話番号
        '''</summary>
        Public Property KanyoZeirishiTel() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiTelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'KanyoZeirishiTel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''関与税理士電話番号区分
        '''</summary>
        Public Property KanyoZeirishiTelKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'KanyoZeirishiTelKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KanyoZeirishiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTodofukenNumber() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuTodofukenNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuTodofukenNumberColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付者番号
        '''</summary>
        Public Property NofuTodofukenNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NofuTodofukenNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuTodofukenNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuTodofukenNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuKozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付口座番号
        '''</summary>
        Public Property NofuKozaNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NofuKozaNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuKozaNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanyusha() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuKanyushaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuKanyushaColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付名義人
        '''</summary>
        Public Property NofuKanyusha() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NofuKanyushaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuKanyusha' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuKanyushaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShoriJiko() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuShoriJikoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuShoriJikoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShoriJiko() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NofuShoriJikoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuShoriJiko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuShoriJikoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanriNumber() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuKanriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付管理番号
        '''</summary>
        Public Property NofuKanriNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NofuKanriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuKanriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanriNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuKanriNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuKanriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付管理番号区分
        '''</summary>
        Public Property NofuKanriNumberKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.NofuKanriNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuKanriNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuKanriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofudofuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付道府県法人税
        '''</summary>
        Public Property NofudofuHojinzei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofudofuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofudofuHojinzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofudofuHojinzeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付道府県法人税区分
        '''</summary>
        Public Property NofudofuHojinzeiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.NofudofuHojinzeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofudofuHojinzeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuKintowari() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofudofuKintowariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付道府県均等割
        '''</summary>
        Public Property NofudofuKintowari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofudofuKintowariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofudofuKintowari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuKintowariKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofudofuKintowariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuKintowariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付道府県均等割区分
        '''</summary>
        Public Property NofudofuKintowariKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.NofudofuKintowariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofudofuKintowariKbn' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuKintowariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuEntaikin() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofudofuEntaikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付道府県延滞金
        '''</summary>
        Public Property NofudofuEntaikin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofudofuEntaikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofudofuEntaikin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
