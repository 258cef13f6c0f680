Namespace Pap05.Hts.Data2025
Partial Public Class HtsJigyoListMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsJigyoListMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoChukanNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoChukanNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoChukanNofu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShinkokuNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShinkokuNofuUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoShinkokuNofuUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShinkokuNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShinkokuNofuDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoShinkokuNofuDown' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoMikomiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoMikomiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoMikomiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoMikomiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoMikomiNofu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoSashihikiNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoSashihikiNofuUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoSashihikiNofuUp' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoSashihikiNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoSashihikiNofuDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoSashihikiNofuDown' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoRaikiyoteiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoRaikiyoteiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoRaikiyoteiNofu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoRaikiyoteiNofuKbn() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoRaikiyoteiNofuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoRaikiyoteiNofuKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoRaikiyoteiNofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihohojinNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.ChihohojinNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihohojinNofuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.ChihohojinNofuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'ChihohojinNofuGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihohojinChukanNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.ChihohojinChukanNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihohojinChukanNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.ChihohojinChukanNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'ChihohojinChukanNofu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihohojinShinkokuNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihohojinShinkokuNofuUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'ChihohojinShinkokuNofuUp' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihohojinShinkokuNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihohojinShinkokuNofuDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'ChihohojinShinkokuNofuDown' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihohojinMikomiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.ChihohojinMikomiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihohojinMikomiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.ChihohojinMikomiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'ChihohojinMikomiNofu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihohojinSashihikiNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihohojinSashihikiNofuUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'ChihohojinSashihikiNofuUp' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihohojinSashihikiNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihohojinSashihikiNofuDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'ChihohojinSashihikiNofuDown' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinSashihikiNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihohojinRaikiyoteiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihohojinRaikiyoteiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'ChihohojinRaikiyoteiNofu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihohojinRaikiyoteiNofuKbn() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihohojinRaikiyoteiNofuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'ChihohojinRaikiyoteiNofuKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.HojinNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinNofuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.HojinNofuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'HojinNofuGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinChukanNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.HojinChukanNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinChukanNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.HojinChukanNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'HojinChukanNofu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinShinkokuNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.HojinShinkokuNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinShinkokuNofuUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.HojinShinkokuNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'HojinShinkokuNofuUp' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinShinkokuNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinShinkokuNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.HojinShinkokuNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinShinkokuNofuDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.HojinShinkokuNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'HojinShinkokuNofuDown' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinShinkokuNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinMikomiNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.HojinMikomiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.HojinMikomiNofuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
