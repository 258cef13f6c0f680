Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library


Namespace Pap05.Hts.Data2025
Partial Public Class HtsJigyoListMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsJigyoListMeisaiRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''法人見込み納付額
        '''</summary>
        Public Property HojinMikomiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.HojinMikomiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'HojinMikomiNofu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinSashihikiNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.HojinSashihikiNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人差引納付額（上乗せ）
        '''</summary>
        Public Property HojinSashihikiNofuUp() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.HojinSashihikiNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'HojinSashihikiNofuUp' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinSashihikiNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.HojinSashihikiNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人差引納付額（引下げ）
        '''</summary>
        Public Property HojinSashihikiNofuDown() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.HojinSashihikiNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'HojinSashihikiNofuDown' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinRaikiyoteiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人来期予定納付額
        '''</summary>
        Public Property HojinRaikiyoteiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'HojinRaikiyoteiNofu' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinRaikiyoteiNofuKbn() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人来期予定納付額区分
        '''</summary>
        Public Property HojinRaikiyoteiNofuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'HojinRaikiyoteiNofuKbn' の値は DBN" & _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.KintoNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等納付額
        '''</summary>
        Public Property KintoNofuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.KintoNofuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'KintoNofuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoChukanNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.KintoChukanNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等中間納付額
        '''</summary>
        Public Property KintoChukanNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.KintoChukanNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'KintoChukanNofu' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoShinkokuNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.KintoShinkokuNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等申告納付額（上乗せ）
        '''</summary>
        Public Property KintoShinkokuNofuUp() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.KintoShinkokuNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'KintoShinkokuNofuUp' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoShinkokuNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.KintoShinkokuNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等申告納付額（引下げ）
        '''</summary>
        Public Property KintoShinkokuNofuDown() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.KintoShinkokuNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'KintoShinkokuNofuDown' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoMikomiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.KintoMikomiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等見込み納付額
        '''</summary>
        Public Property KintoMikomiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.KintoMikomiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'KintoMikomiNofu' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoSashihikiNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.KintoSashihikiNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等差引納付額（上乗せ）
        '''</summary>
        Public Property KintoSashihikiNofuUp() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.KintoSashihikiNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'KintoSashihikiNofuUp' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoSashihikiNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.KintoSashihikiNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等差引納付額（引下げ）
        '''</summary>
        Public Property KintoSashihikiNofuDown() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.KintoSashihikiNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'KintoSashihikiNofuDown' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoRaikiyoteiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等来期予定納付額
        '''</summary>
        Public Property KintoRaikiyoteiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'KintoRaikiyoteiNofu' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoRaikiyoteiNofuKbn() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等来期予定納付額区分
        '''</summary>
        Public Property KintoRaikiyoteiNofuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'KintoRaikiyoteiNofuKbn' の値は DBN" & _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.DofuNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofuNofuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.DofuNofuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'DofuNofuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuChukanNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.DofuChukanNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofuChukanNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.DofuChukanNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'DofuChukanNofu' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuShinkokuNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.DofuShinkokuNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofuShinkokuNofuUp() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.DofuShinkokuNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'DofuShinkokuNofuUp' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuShinkokuNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.DofuShinkokuNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofuShinkokuNofuDown() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.DofuShinkokuNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'DofuShinkokuNofuDown' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuMikomiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.DofuMikomiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofuMikomiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.DofuMikomiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'DofuMikomiNofu' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuSashihikiNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.DofuSashihikiNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofuSashihikiNofuUp() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.DofuSashihikiNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'DofuSashihikiNofuUp' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuSashihikiNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.DofuSashihikiNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofuSashihikiNofuDown() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.DofuSashihikiNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'DofuSashihikiNofuDown' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuRaikiyoteiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.DofuRaikiyoteiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofuRaikiyoteiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.DofuRaikiyoteiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'DofuRaikiyoteiNofu' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.DofuRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
