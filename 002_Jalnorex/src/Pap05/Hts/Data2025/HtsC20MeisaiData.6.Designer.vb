Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20MeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoAddress2JigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2JigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoAddress2JigyosyoRendo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2JigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoAddress2JigyosyoRendo' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2JigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoAddress2Kbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoAddress2Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoAddress2Kbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoAddress2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoShichosonJugyo2() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoShichosonJugyo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoShichosonJugyo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoShichosonJugyo2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.JigyoshoShichosonJugyo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoShichosonJugyo2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoShichosonJugyo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoKintowariJugyo2() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.JigyoshoKintowariJugyo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoKintowariJugyo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoKintowariJugyo2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.JigyoshoKintowariJugyo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'JigyoshoKintowariJugyo2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.JigyoshoKintowariJugyo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAllJugyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.AllJugyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.AllJugyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AllJugyoTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.AllJugyoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'AllJugyoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.AllJugyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonJugyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.ShichosonJugyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ShichosonJugyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonJugyoTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.ShichosonJugyoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'ShichosonJugyoTotal' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ShichosonJugyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariJugyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KintowariJugyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintowariJugyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintowariJugyoTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KintowariJugyoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KintowariJugyoTotal' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintowariJugyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChukanShinkokuYouhi() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.YokukiChukanShinkokuYouhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.YokukiChukanShinkokuYouhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiChukanShinkokuYouhi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.YokukiChukanShinkokuYouhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'YokukiChukanShinkokuYouhi' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.YokukiChukanShinkokuYouhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChukanShinkokuYouhiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.YokukiChukanShinkokuYouhiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.YokukiChukanShinkokuYouhiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiChukanShinkokuYouhiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.YokukiChukanShinkokuYouhiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'YokukiChukanShinkokuYouhiKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.YokukiChukanShinkokuYouhiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KampuKinyuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.KampuKinyuBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KampuKinyuBankName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KampuKinyuBankNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuBankNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KampuKinyuBankNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KampuKinyuBankNameKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuBankNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KampuKinyuShitenName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KampuKinyuShitenNameKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYokinName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KampuKinyuYokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuYokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYokinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.KampuKinyuYokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KampuKinyuYokinName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuYokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYokinNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KampuKinyuYokinNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuYokinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYokinNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KampuKinyuYokinNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KampuKinyuYokinNameKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuYokinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuKozaNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KampuKinyuKozaNumber' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuKozaNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuKozaNumberKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KampuKinyuKozaNumberKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuSeikyuZei() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KampuSeikyuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuSeikyuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuSeikyuZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KampuSeikyuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KampuSeikyuZei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuSeikyuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuSeikyuZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KampuSeikyuZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuSeikyuZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuSeikyuZeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KampuSeikyuZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KampuSeikyuZeiKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KampuSeikyuZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoshuYuyoZei() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.ChoshuYuyoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ChoshuYuyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoshuYuyoZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.ChoshuYuyoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'ChoshuYuyoZei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ChoshuYuyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.HtsJimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HtsJimushoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.HtsJimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'HtsJimushoName' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.HtsJimushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HtsJimushoNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.HtsJimushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'HtsJimushoNameKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
