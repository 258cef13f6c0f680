Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Row
        Inherits Global.System.Data.DataRow
        
        Public Property KampuKinyuYokinNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.KampuKinyuYokinNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KampuKinyuYokinNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuYokinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsC06.KampuKinyuKozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuKozaNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.KampuKinyuKozaNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KampuKinyuKozaNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuKozaNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.KampuKinyuKozaNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuKozaNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuKozaNumberKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.KampuKinyuKozaNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KampuKinyuKozaNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuKozaNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChukanShinkokuYouhi() As Object
            Get
                Return Me(Me.tableM_HtsC06.YokukiChukanShinkokuYouhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.YokukiChukanShinkokuYouhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiChukanShinkokuYouhi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.YokukiChukanShinkokuYouhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'YokukiChukanShinkokuYouhi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.YokukiChukanShinkokuYouhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChukanShinkokuYouhiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.YokukiChukanShinkokuYouhiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.YokukiChukanShinkokuYouhiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiChukanShinkokuYouhiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.YokukiChukanShinkokuYouhiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'YokukiChukanShinkokuYouhiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.YokukiChukanShinkokuYouhiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoName() As Object
            Get
                Return Me(Me.tableM_HtsC06.HtsJimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HtsJimushoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.HtsJimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'HtsJimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.HtsJimushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HtsJimushoNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.HtsJimushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'HtsJimushoNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiName() As Object
            Get
                Return Me(Me.tableM_HtsC06.KanyoZeirishiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KanyoZeirishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanyoZeirishiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.KanyoZeirishiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KanyoZeirishiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KanyoZeirishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.KanyoZeirishiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KanyoZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanyoZeirishiNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.KanyoZeirishiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KanyoZeirishiNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KanyoZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTel() As Object
            Get
                Return Me(Me.tableM_HtsC06.KanyoZeirishiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanyoZeirishiTel() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.KanyoZeirishiTelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KanyoZeirishiTel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.KanyoZeirishiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KanyoZeirishiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanyoZeirishiTelKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.KanyoZeirishiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KanyoZeirishiTelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KanyoZeirishiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoShurui() As Object
            Get
                Return Me(Me.tableM_HtsC06.InyoShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoShurui() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.InyoShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'InyoShurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoJigyoshoName() As Object
            Get
                Return Me(Me.tableM_HtsC06.InyoJigyoshoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoJigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoJigyoshoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.InyoJigyoshoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'InyoJigyoshoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoJigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoAddress() As Object
            Get
                Return Me(Me.tableM_HtsC06.InyoAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoAddress() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.InyoAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'InyoAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoJugyoshaTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06.InyoJugyoshaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoJugyoshaTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.InyoJugyoshaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'InyoJugyoshaTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoTokyoShichosonJigyoshoName() As Object
            Get
                Return Me(Me.tableM_HtsC06.InyoTokyoShichosonJigyoshoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoTokyoShichosonJigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoTokyoShichosonJigyoshoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.InyoTokyoShichosonJigyoshoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'InyoTokyoShichosonJigyoshoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoTokyoShichosonJigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoTokyoShichosonAddress() As Object
            Get
                Return Me(Me.tableM_HtsC06.InyoTokyoShichosonAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoTokyoShichosonAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoTokyoShichosonAddress() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.InyoTokyoShichosonAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'InyoTokyoShichosonAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoTokyoShichosonAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoTokyoShichosonJugyoshaTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06.InyoTokyoShichosonJugyoshaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoTokyoShichosonJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoTokyoShichosonJugyoshaTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.InyoTokyoShichosonJugyoshaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'InyoTokyoShichosonJugyoshaTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.InyoTokyoShichosonJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKijunJigyoZei() As Object
            Get
                Return Me(Me.tableM_HtsC06.BunkatsuKijunJigyoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.BunkatsuKijunJigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKijunJigyoZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.BunkatsuKijunJigyoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'BunkatsuKijunJigyoZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.BunkatsuKijunJigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKijunHojinzeiwari() As Object
            Get
                Return Me(Me.tableM_HtsC06.BunkatsuKijunHojinzeiwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.BunkatsuKijunHojinzeiwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKijunHojinzeiwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.BunkatsuKijunHojinzeiwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'BunkatsuKijunHojinzeiwari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.BunkatsuKijunHojinzeiwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKijunTokubetsuku() As Object
            Get
                Return Me(Me.tableM_HtsC06.BunkatsuKijunTokubetsukuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.BunkatsuKijunTokubetsukuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKijunTokubetsuku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.BunkatsuKijunTokubetsukuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'BunkatsuKijunTokubetsuku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.BunkatsuKijunTokubetsukuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKijunShichoson() As Object
            Get
                Return Me(Me.tableM_HtsC06.BunkatsuKijunShichosonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.BunkatsuKijunShichosonColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKijunShichoson() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.BunkatsuKijunShichosonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'BunkatsuKijunShichoson' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.BunkatsuKijunShichosonColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTodofukenCode() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuTodofukenCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuTodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuTodofukenCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.NofuTodofukenCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuTodofukenCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuTodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuKozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
