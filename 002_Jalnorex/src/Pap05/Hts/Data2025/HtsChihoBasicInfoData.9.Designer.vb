Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChihoBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChihoBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property KazeiStandardSpecialKojoGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardSpecialKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KazeiStandardSpecialKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardSpecialKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardSpecialKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardSpecialKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardSpecialKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardSpecialKojoGakuKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardSpecialKojoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KazeiStandardSpecialKojoGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardSpecialKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardKampuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardKampuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardKampuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardKampuKojoGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardKampuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KazeiStandardKampuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardKampuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardKampuKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardKampuKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardKampuKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardKampuKojoGakuKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardKampuKojoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KazeiStandardKampuKojoGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardKampuKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardTaishokuNenkinHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardTaishokuNenkinHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardTaishokuNenkinHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardTaishokuNenkinHojinZei() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardTaishokuNenkinHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KazeiStandardTaishokuNenkinHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardTaishokuNenkinHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardShotokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardShotokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardShotokuKojoGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardShotokuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KazeiStandardShotokuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardZanyoZaisanHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardZanyoZaisanHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardZanyoZaisanHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardZanyoZaisanHojinZei() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardZanyoZaisanHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KazeiStandardZanyoZaisanHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardZanyoZaisanHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardHojinSashihikiTotal() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardHojinSashihikiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardHojinSashihikiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardHojinSashihikiTotal() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardHojinSashihikiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KazeiStandardHojinSashihikiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardHojinSashihikiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.HojinShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.HojinShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinShotokuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.HojinShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'HojinShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.HojinShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.ShunyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShunyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokuEnchoJigyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShinkokuEnchoJigyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuEnchoJigyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokuEnchoJigyoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.ShinkokuEnchoJigyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShinkokuEnchoJigyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuEnchoJigyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokuEnchoHojinKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShinkokuEnchoHojinKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuEnchoHojinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokuEnchoHojinKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.ShinkokuEnchoHojinKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShinkokuEnchoHojinKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuEnchoHojinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKakuteiGaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.TokiKakuteiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.TokiKakuteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKakuteiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.TokiKakuteiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'TokiKakuteiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.TokiKakuteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChukanShinkokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YokukiChukanShinkokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YokukiChukanShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiChukanShinkokuKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.YokukiChukanShinkokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YokukiChukanShinkokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YokukiChukanShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoshuYuyoTekiyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ChoshuYuyoTekiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ChoshuYuyoTekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoshuYuyoTekiyoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.ChoshuYuyoTekiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ChoshuYuyoTekiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ChoshuYuyoTekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokugaiKanrenshaKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KokugaiKanrenshaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KokugaiKanrenshaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokugaiKanrenshaKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.KokugaiKanrenshaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KokugaiKanrenshaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KokugaiKanrenshaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJutoKiboAri() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.JutoKiboAriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JutoKiboAriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JutoKiboAri() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.JutoKiboAriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'JutoKiboAri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JutoKiboAriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJutoKiboNashi() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.JutoKiboNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JutoKiboNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JutoKiboNashi() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.JutoKiboNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'JutoKiboNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.JutoKiboNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuOutputKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuOutputKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KampuKinyuOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankName() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KampuKinyuBankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KampuKinyuShitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYokinName() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuYokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuYokinNameColumn.ColumnName) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
