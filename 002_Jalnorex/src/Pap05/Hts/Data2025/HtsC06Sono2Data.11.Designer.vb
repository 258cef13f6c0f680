Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Sono2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoName() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HtsJimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HtsJimushoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.HtsJimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HtsJimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HtsJimushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HtsJimushoNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.HtsJimushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HtsJimushoNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiName() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KanyoZeirishiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanyoZeirishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanyoZeirishiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.KanyoZeirishiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KanyoZeirishiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanyoZeirishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KanyoZeirishiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanyoZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanyoZeirishiNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KanyoZeirishiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KanyoZeirishiNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanyoZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTel() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KanyoZeirishiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanyoZeirishiTel() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.KanyoZeirishiTelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KanyoZeirishiTel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KanyoZeirishiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanyoZeirishiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanyoZeirishiTelKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KanyoZeirishiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KanyoZeirishiTelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanyoZeirishiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoShurui() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.InyoShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoShurui() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.InyoShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'InyoShurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoJigyoshoName() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.InyoJigyoshoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoJigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoJigyoshoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.InyoJigyoshoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'InyoJigyoshoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoJigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoAddress() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.InyoAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoAddress() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.InyoAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'InyoAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoJugyoshaTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.InyoJugyoshaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoJugyoshaTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.InyoJugyoshaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'InyoJugyoshaTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoTokyoShichosonJigyoshoName() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonJigyoshoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonJigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoTokyoShichosonJigyoshoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonJigyoshoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'InyoTokyoShichosonJigyoshoName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonJigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoTokyoShichosonAddress() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoTokyoShichosonAddress() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'InyoTokyoShichosonAddress' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoTokyoShichosonJugyoshaTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonJugyoshaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoTokyoShichosonJugyoshaTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonJugyoshaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'InyoTokyoShichosonJugyoshaTotal' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.InyoTokyoShichosonJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKijunJigyoZei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.BunkatsuKijunJigyoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.BunkatsuKijunJigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKijunJigyoZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.BunkatsuKijunJigyoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'BunkatsuKijunJigyoZei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.BunkatsuKijunJigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKijunHojinzeiwari() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.BunkatsuKijunHojinzeiwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.BunkatsuKijunHojinzeiwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKijunHojinzeiwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.BunkatsuKijunHojinzeiwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'BunkatsuKijunHojinzeiwari' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.BunkatsuKijunHojinzeiwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKijunTokubetsuku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.BunkatsuKijunTokubetsukuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.BunkatsuKijunTokubetsukuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKijunTokubetsuku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.BunkatsuKijunTokubetsukuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'BunkatsuKijunTokubetsuku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.BunkatsuKijunTokubetsukuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKijunShichoson() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.BunkatsuKijunShichosonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.BunkatsuKijunShichosonColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKijunShichoson() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.BunkatsuKijunShichosonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'BunkatsuKijunShichoson' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.BunkatsuKijunShichosonColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTodofukenCode() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuTodofukenCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuTodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuTodofukenCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.NofuTodofukenCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuTodofukenCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuTodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuKozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKozaNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.NofuKozaNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuKozaNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanyusha() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuKanyushaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuKanyushaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKanyusha() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.NofuKanyushaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuKanyusha' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuKanyushaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShoriJiko() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuShoriJikoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuShoriJikoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShoriJiko() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.NofuShoriJikoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuShoriJiko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuShoriJikoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanriNumber() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuKanriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKanriNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.NofuKanriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuKanriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanriNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuKanriNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuKanriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
