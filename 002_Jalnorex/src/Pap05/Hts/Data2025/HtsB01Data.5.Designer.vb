Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB01Row
        Inherits Global.System.Data.DataRow
        
        '地方税の仮払消費税等
        Public Property ChushoUnderRate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChushoUnderRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChushoUnderRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChushoUnderRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoUnderRateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChushoUnderRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChushoUnderRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '地方税の仮払消費税等 区分
        Public Property ChushoUnderRateKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB01.ChushoUnderRateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChushoUnderRateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChushoUnderRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoUnderPercentGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChushoUnderPercentGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChushoUnderPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '仮払消費税等 百分率控除額
        Public Property ChushoUnderPercentGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChushoUnderPercentGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChushoUnderPercentGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChushoUnderPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiOverBillionRate() As Object
            Get
                Return Me(Me.tableM_HtsB01.TokureiOverBillionRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.TokureiOverBillionRateColumn.ColumnName) = value
            End Set
        End Property
        
        '特例10億円超の場合の仮払消費税等充当額
        Public Property TokureiOverBillionRate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.TokureiOverBillionRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'TokureiOverBillionRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.TokureiOverBillionRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiOverBillionRateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.TokureiOverBillionRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.TokureiOverBillionRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '特例10億円超の場合の仮払消費税等充当額 区分
        Public Property TokureiOverBillionRateKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB01.TokureiOverBillionRateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'TokureiOverBillionRateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.TokureiOverBillionRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiOverBillionGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.TokureiOverBillionGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.TokureiOverBillionGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '特例10億円超の場合の仮払消費税等充当額 控除不足還付税額に係る消費税額
        Public Property TokureiOverBillionGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.TokureiOverBillionGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'TokureiOverBillionGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.TokureiOverBillionGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherShotokuRate() As Object
            Get
                Return Me(Me.tableM_HtsB01.OtherShotokuRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.OtherShotokuRateColumn.ColumnName) = value
            End Set
        End Property
        
        'その他の法人税額
        Public Property OtherShotokuRate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.OtherShotokuRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'OtherShotokuRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.OtherShotokuRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherShotokuRateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.OtherShotokuRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.OtherShotokuRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        'その他の法人税額 区分
        Public Property OtherShotokuRateKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB01.OtherShotokuRateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'OtherShotokuRateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.OtherShotokuRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.OtherHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.OtherHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        'その他の法人税額 充当額
        Public Property OtherHojinZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.OtherHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'OtherHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.OtherHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShotokuHojinZeiJiyo() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoShotokuHojinZeiJiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoShotokuHojinZeiJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        '地方法人特別税（所得割）　　　事由
        Public Property ChihoShotokuHojinZeiJiyo() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoShotokuHojinZeiJiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoShotokuHojinZeiJiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoShotokuHojinZeiJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoRyuhoHojinZeiJiyo() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoRyuhoHojinZeiJiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoRyuhoHojinZeiJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        '地方法人特別税（特別法人事業税額に対する割合）　　　事由
        Public Property ChihoRyuhoHojinZeiJiyo() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoRyuhoHojinZeiJiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoRyuhoHojinZeiJiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoRyuhoHojinZeiJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShotokuHojinRateJiyo() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoShotokuHojinRateJiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoShotokuHojinRateJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        '地方法人特別税（所得割）　　　対象税率　　　事由
        Public Property ChihoShotokuHojinRateJiyo() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoShotokuHojinRateJiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoShotokuHojinRateJiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoShotokuHojinRateJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShotokuHojinRateJiyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoShotokuHojinRateJiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoShotokuHojinRateJiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '地方法人特別税（所得割）　　　対象税率　　　事由 区分
        Public Property ChihoShotokuHojinRateJiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB01.ChihoShotokuHojinRateJiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoShotokuHojinRateJiyoKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoShotokuHojinRateJiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShotokuHojinSotogakuJiyo() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoShotokuHojinSotogakuJiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoShotokuHojinSotogakuJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        '地方法人特別税（所得割）　　　超える部分の課税標準となる法人税額　　　事由
        Public Property ChihoShotokuHojinSotogakuJiyo() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoShotokuHojinSotogakuJiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoShotokuHojinSotogakuJiyo' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoShotokuHojinSotogakuJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoRyuhoHojinRateJiyo() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoRyuhoHojinRateJiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoRyuhoHojinRateJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        '地方法人特別税（特別法人事業税額に対する割合）　　　対象税率　　　事由
        Public Property ChihoRyuhoHojinRateJiyo() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoRyuhoHojinRateJiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoRyuhoHojinRateJiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoRyuhoHojinRateJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoRyuhoHojinRateJiyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoRyuhoHojinRateJiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoRyuhoHojinRateJiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '地方法人特別税（特別法人事業税額に対する割合）　　　対象税率　　　事由 区分
        Public Property ChihoRyuhoHojinRateJiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB01.ChihoRyuhoHojinRateJiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoRyuhoHojinRateJiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoRyuhoHojinRateJiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoRyuhoHojinSotogakuJiyo() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoRyuhoHojinSotogakuJiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoRyuhoHojinSotogakuJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        '地方法人特別税（特別法人事業税額に対する割合）　　　超える部分の課税標準となる法人税額　　　事由
        Public Property ChihoRyuhoHojinSotogakuJiyo() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoRyuhoHojinSotogakuJiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoRyuhoHojinSotogakuJiyo' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoRyuhoHojinSotogakuJiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShuseiHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '修正申告による増差額に係る法人税額
        Public Property ShuseiHojinZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ShuseiHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShuseiHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiKampuGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShuseiKampuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiKampuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        '修正申告前控除済法人税額の額　　　　　控除を受けた外国法人税
        Public Property ShuseiKampuGakuSoto() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ShuseiKampuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShuseiKampuGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiKampuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiKampuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShuseiKampuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiKampuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '修正申告前控除済法人税額の額　　　　　控除を受けた法人税
        Public Property ShuseiKampuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ShuseiKampuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShuseiKampuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiKampuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiNofuZeiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShuseiNofuZeiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiNofuZeiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        '修正申告前控除済法人税額の額 (控除不足）還付税額に係る外国法人税
        Public Property ShuseiNofuZeiSoto() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ShuseiNofuZeiSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShuseiNofuZeiSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiNofuZeiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiNofuZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShuseiNofuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiNofuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '修正申告前控除済法人税額の額 (控除不足）還付税額に係る法人税
        Public Property ShuseiNofuZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB01.ShuseiNofuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShuseiNofuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiNofuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiNofuZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShuseiNofuZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiNofuZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '修正申告前控除済法人税額の額 (控除不足）還付税額に係る法人税 区分
        Public Property ShuseiNofuZeiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB01.ShuseiNofuZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShuseiNofuZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiNofuZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
