Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x04MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x04MeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoForeignKojoHojinzeiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignKojoHojinzeiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignKojoHojinzeiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoForeignKojoHojinzeiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignKojoHojinzeiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'KojoTaishoForeignKojoHojinzeiGakuKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignKojoHojinzeiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoForeignNofuUp() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoForeignNofuUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'KojoTaishoForeignNofuUp' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoForeignNofuUpKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuUpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoForeignNofuUpKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuUpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'KojoTaishoForeignNofuUpKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoForeignNofuDown() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoForeignNofuDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'KojoTaishoForeignNofuDown' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignNofuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoForeignMinashiUp() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoForeignMinashiUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'KojoTaishoForeignMinashiUp' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoForeignMinashiUpKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiUpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoForeignMinashiUpKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiUpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'KojoTaishoForeignMinashiUpKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoForeignMinashiDown() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoForeignMinashiDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'KojoTaishoForeignMinashiDown' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignMinashiDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoNofuZogenKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoNofuZogenKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoNofuZogenKingaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoNofuZogenKingakuCalc1Up() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1UpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1UpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoNofuZogenKingakuCalc1Up() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1UpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoNofuZogenKingakuCalc1Up' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1UpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoNofuZogenKingakuCalc1UpKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1UpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1UpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoNofuZogenKingakuCalc1UpKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1UpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoNofuZogenKingakuCalc1UpKbn' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1UpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoNofuZogenKingakuCalc1Down() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1DownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1DownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoNofuZogenKingakuCalc1Down() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1DownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoNofuZogenKingakuCalc1Down' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc1DownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoNofuZogenKingakuCalc2Up() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2UpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2UpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoNofuZogenKingakuCalc2Up() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2UpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoNofuZogenKingakuCalc2Up' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2UpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoNofuZogenKingakuCalc2UpKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2UpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2UpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoNofuZogenKingakuCalc2UpKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2UpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoNofuZogenKingakuCalc2UpKbn' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2UpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoNofuZogenKingakuCalc2Down() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2DownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2DownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoNofuZogenKingakuCalc2Down() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2DownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoNofuZogenKingakuCalc2Down' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoNofuZogenKingakuCalc2DownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoMinashiZogenKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoMinashiZogenKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoMinashiZogenKingaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoMinashiZogenKingakuCalc1Up() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1UpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1UpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoMinashiZogenKingakuCalc1Up() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1UpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoMinashiZogenKingakuCalc1Up' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1UpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoMinashiZogenKingakuCalc1UpKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1UpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1UpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoMinashiZogenKingakuCalc1UpKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1UpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoMinashiZogenKingakuCalc1UpK"& _ 
                            "bn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1UpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoMinashiZogenKingakuCalc1Down() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1DownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1DownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoMinashiZogenKingakuCalc1Down() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1DownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoMinashiZogenKingakuCalc1Down"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc1DownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoMinashiZogenKingakuCalc2Up() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2UpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2UpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoMinashiZogenKingakuCalc2Up() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2UpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoMinashiZogenKingakuCalc2Up' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2UpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignIdoMinashiZogenKingakuCalc2UpKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2UpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2UpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignIdoMinashiZogenKingakuCalc2UpKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2UpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ForeignIdoMinashiZogenKingakuCalc2UpK"& _ 
                            "bn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2UpKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
