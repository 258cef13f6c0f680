Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20MeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KintoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KintoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KintoGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoTsukiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KintoTsukiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoTsukiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoTsukiwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KintoTsukiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KintoTsukiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoTsukiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NKintoTsukiwariGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KintoTsukiwariGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoTsukiwariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoTsukiwariGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KintoTsukiwariGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KintoTsukiwariGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoTsukiwariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoKakuteiToukiHojinZeiwariGakuUchi() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KintoKakuteiToukiHojinZeiwariGakuUchiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoKakuteiToukiHojinZeiwariGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoKakuteiToukiHojinZeiwariGakuUchi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KintoKakuteiToukiHojinZeiwariGakuUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KintoKakuteiToukiHojinZeiwariGakuUchi' の値は " &
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoKakuteiToukiHojinZeiwariGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoKakuteiToukiHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KintoKakuteiToukiHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoKakuteiToukiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoKakuteiToukiHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KintoKakuteiToukiHojinZeiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KintoKakuteiToukiHojinZeiwariGaku' の値は DBNu" &
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoKakuteiToukiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NKintoNofuHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KintoNofuHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoNofuHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoNofuHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KintoNofuHojinZeiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KintoNofuHojinZeiwariGaku' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoNofuHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShichosonZei() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuShichosonZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShichosonZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.NofuShichosonZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuShichosonZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShichosonZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuShichosonZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShichosonZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShichosonZeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.NofuShichosonZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuShichosonZeiKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShichosonZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NNofuShichosonMikomiZei() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuShichosonMikomiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShichosonMikomiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShichosonMikomiZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.NofuShichosonMikomiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuShichosonMikomiZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShichosonMikomiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiiShichosonZei() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.SashihikiiShichosonZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.SashihikiiShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiiShichosonZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.SashihikiiShichosonZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'SashihikiiShichosonZei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.SashihikiiShichosonZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJigyoshoName1() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.JigyoshoName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJigyoshoName1JigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoName1JigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName1JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoName1JigyosyoRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.JigyoshoName1JigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoName1JigyosyoRendo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName1JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJigyoshoName1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoName1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoName1Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.JigyoshoName1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoName1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJigyoshoAddress1() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoAddress1() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoAddress1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoAddress1JigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1JigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoAddress1JigyosyoRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1JigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoAddress1JigyosyoRendo' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoAddress1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoAddress1Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoAddress1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJigyoshoShichosonJugyo1() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoShichosonJugyo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoShichosonJugyo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoShichosonJugyo1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.JigyoshoShichosonJugyo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoShichosonJugyo1' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoShichosonJugyo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoKintowariJugyo1() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoKintowariJugyo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoKintowariJugyo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoKintowariJugyo1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.JigyoshoKintowariJugyo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoKintowariJugyo1' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoKintowariJugyo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoName2() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.JigyoshoName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoName2JigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoName2JigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName2JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoName2JigyosyoRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.JigyoshoName2JigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoName2JigyosyoRendo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName2JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoName2Kbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoName2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoName2Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.JigyoshoName2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoName2Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoName2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NJigyoshoAddress2() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoAddress2() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoAddress2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
