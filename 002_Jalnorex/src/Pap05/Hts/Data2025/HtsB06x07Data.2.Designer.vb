Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x07Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x07Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.ZenJigyoNendoJigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''項目（前事業年度の）事業年度自
        '''</summary>
        Public Property ZenJigyoNendoJigyoNendoFrom() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsB06x07.ZenJigyoNendoJigyoNendoFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'ZenJigyoNendoJigyoNendoFrom' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.ZenJigyoNendoJigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''項目（前事業年度の）事業年度至
        '''</summary>
        Public Property ZenJigyoNendoJigyoNendoTo() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsB06x07.ZenJigyoNendoJigyoNendoToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'ZenJigyoNendoJigyoNendoTo' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoKoyoshaKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoKoyoshaKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'ZenJigyoNendoKoyoshaKyuyoShikyuGaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoKyuyoTashaShiharaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.ZenJigyoNendoKyuyoTashaShiharaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoKyuyoTashaShiharaiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.ZenJigyoNendoKyuyoTashaShiharaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'ZenJigyoNendoKyuyoTashaShiharaiGaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoKoyoAnteiJoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.ZenJigyoNendoKoyoAnteiJoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoKoyoAnteiJoseiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.ZenJigyoNendoKoyoAnteiJoseiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'ZenJigyoNendoKoyoAnteiJoseiGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.ZenJigyoNendoSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoSashihikiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.ZenJigyoNendoSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'ZenJigyoNendoSashihikiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuG"& _ 
                            "aku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyu"& _ 
                            "GakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKikanJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''項目特定期間（事業年度）自
        '''</summary>
        Public Property TokuteiKikanJigyoNendoFrom() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokuteiKikanJigyoNendoFrom' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKikanJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''項目特定期間（事業年度）至
        '''</summary>
        Public Property TokuteiKikanJigyoNendoTo() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokuteiKikanJigyoNendoTo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKoyoshaKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokuteiKoyoshaKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKoyoshaKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.TokuteiKoyoshaKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokuteiKoyoshaKyuyoShikyuGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKyuyoTashaShiharaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokuteiKyuyoTashaShiharaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKyuyoTashaShiharaiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.TokuteiKyuyoTashaShiharaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokuteiKyuyoTashaShiharaiGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKoyoAnteiJoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokuteiKoyoAnteiJoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKoyoAnteiJoseiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.TokuteiKoyoAnteiJoseiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokuteiKoyoAnteiJoseiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokuteiSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiSashihikiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.TokuteiSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokuteiSashihikiGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKikanJigyoNendoTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''項目特定期間に係る算定した月数      　月
        '''</summary>
        Public Property TokuteiKikanJigyoNendoTsukisu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokuteiKikanJigyoNendoTsukisu' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGa"& _ 
                            "ku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonEkiGenkaShokyakuhi() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.SonEkiGenkaShokyakuhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.SonEkiGenkaShokyakuhiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''項目損益計算書「原価償却費」の額      　円
        '''</summary>
        Public Property SonEkiGenkaShokyakuhi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.SonEkiGenkaShokyakuhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'SonEkiGenkaShokyakuhi' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.SonEkiGenkaShokyakuhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokubetsuShokyakuJumbikinTsumitateGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokubetsuShokyakuJumbikinTsumitateGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokubetsuShokyakuJumbikinTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''項目準備金の繰入に関する証明等により、当事業年度において積み立てた額が確認できる金額      　円
        '''</summary>
        Public Property TokubetsuShokyakuJumbikinTsumitateGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.TokubetsuShokyakuJumbikinTsumitateGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokubetsuShokyakuJumbikinTsumitateGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokubetsuShokyakuJumbikinTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkaShokyakuhiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.GenkaShokyakuhiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.GenkaShokyakuhiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkaShokyakuhiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.GenkaShokyakuhiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'GenkaShokyakuhiTotal' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.GenkaShokyakuhiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
