Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChihoBasicInfoData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsChihoBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiNewYoshikiSelectKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiNewYoshikiSelectKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiNewYoshikiSelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiNewYoshikiSelectKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.YoteiNewYoshikiSelectKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiNewYoshikiSelectKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiNewYoshikiSelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NC06xNewYoshikiSelectKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.C06xNewYoshikiSelectKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.C06xNewYoshikiSelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property C06xNewYoshikiSelectKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.C06xNewYoshikiSelectKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'C06xNewYoshikiSelectKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.C06xNewYoshikiSelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NY06x03NewYoshikiSelectKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.Y06x03NewYoshikiSelectKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.Y06x03NewYoshikiSelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Y06x03NewYoshikiSelectKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.Y06x03NewYoshikiSelectKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'Y06x03NewYoshikiSelectKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.Y06x03NewYoshikiSelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenBunkatukbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.TodofukenBunkatukbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.TodofukenBunkatukbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenBunkatukbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsChihoBasicInfo.TodofukenBunkatukbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'TodofukenBunkatukbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.TodofukenBunkatukbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonBunkatukbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShichosonBunkatukbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShichosonBunkatukbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonBunkatukbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsChihoBasicInfo.ShichosonBunkatukbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShichosonBunkatukbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShichosonBunkatukbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofuChukanNofu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.DofuChukanNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.DofuChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofuChukanNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.DofuChukanNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'DofuChukanNofu' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.DofuChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJgyoChukanzei() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.JgyoChukanzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JgyoChukanzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JgyoChukanzei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.JgyoChukanzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'JgyoChukanzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JgyoChukanzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukakuteiNofu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.DofukakuteiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.DofukakuteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukakuteiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.DofukakuteiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'DofukakuteiNofu' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.DofukakuteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukakuteikanpu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.DofukakuteikanpuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.DofukakuteikanpuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dofukakuteikanpu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.DofukakuteikanpuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'Dofukakuteikanpu' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.DofukakuteikanpuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJgyokakuteiNofu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.JgyokakuteiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JgyokakuteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JgyokakuteiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.JgyokakuteiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'JgyokakuteiNofu' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JgyokakuteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokubetsukakuteiNofu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.TokubetsukakuteiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.TokubetsukakuteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokubetsukakuteiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.TokubetsukakuteiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'TokubetsukakuteiNofu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.TokubetsukakuteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonChukanNofu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShichosonChukanNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShichosonChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonChukanNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShichosonChukanNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShichosonChukanNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShichosonChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonkakuteiNofu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShichosonkakuteiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShichosonkakuteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonkakuteiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShichosonkakuteiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShichosonkakuteiNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShichosonkakuteiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonkakuteikanpu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShichosonkakuteikanpuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShichosonkakuteikanpuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shichosonkakuteikanpu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShichosonkakuteikanpuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'Shichosonkakuteikanpu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShichosonkakuteikanpuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRokugoKensu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.RokugoKensuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.RokugoKensuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RokugoKensu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.RokugoKensuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'RokugoKensu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.RokugoKensuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNijyugoKensu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NijyugoKensuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NijyugoKensuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NijyugoKensu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.NijyugoKensuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NijyugoKensu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NijyugoKensuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJgyosyoKensu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.JgyosyoKensuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JgyosyoKensuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JgyosyoKensu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.JgyosyoKensuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'JgyosyoKensu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JgyosyoKensuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJgyozeiBunkatuKijyunSoninzu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.JgyozeiBunkatuKijyunSoninzuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JgyozeiBunkatuKijyunSoninzuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JgyozeiBunkatuKijyunSoninzu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.JgyozeiBunkatuKijyunSoninzuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'JgyozeiBunkatuKijyunSoninzu' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JgyozeiBunkatuKijyunSoninzuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJyuminzeiBunkatuKijyunSoninzu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.JyuminzeiBunkatuKijyunSoninzuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JyuminzeiBunkatuKijyunSoninzuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JyuminzeiBunkatuKijyunSoninzu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.JyuminzeiBunkatuKijyunSoninzuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'JyuminzeiBunkatuKijyunSoninzu' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JyuminzeiBunkatuKijyunSoninzuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokubetukuNinzu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.TokubetukuNinzuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.TokubetukuNinzuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokubetukuNinzu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.TokubetukuNinzuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'TokubetukuNinzu' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.TokubetukuNinzuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokubetukuIgaiNinzu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.TokubetukuIgaiNinzuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.TokubetukuIgaiNinzuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokubetukuIgaiNinzu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.TokubetukuIgaiNinzuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'TokubetukuIgaiNinzu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.TokubetukuIgaiNinzuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChihoBasicInfo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
