Namespace Pap05.Hts.Data2025
Partial Public Class HtsB03x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB03x01Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignShotokuZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ForeignShotokuZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ForeignShotokuZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignShotokuZeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ForeignShotokuZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ForeignShotokuZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ForeignShotokuZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.HojinZeiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.HojinZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.HojinZeiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'HojinZeiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.HojinZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenketsuHonjinHaitoTokiShiharaigaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.RenketsuHonjinHaitoTokiShiharaigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.RenketsuHonjinHaitoTokiShiharaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RenketsuHonjinHaitoTokiShiharaigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.RenketsuHonjinHaitoTokiShiharaigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'RenketsuHonjinHaitoTokiShiharaigaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.RenketsuHonjinHaitoTokiShiharaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenketsuHonjinHaitoTokiUketorigaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.RenketsuHonjinHaitoTokiUketorigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.RenketsuHonjinHaitoTokiUketorigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RenketsuHonjinHaitoTokiUketorigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.RenketsuHonjinHaitoTokiUketorigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'RenketsuHonjinHaitoTokiUketorigaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.RenketsuHonjinHaitoTokiUketorigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherHojinChoboGenzangaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.OtherHojinChoboGenzangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.OtherHojinChoboGenzangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherHojinChoboGenzangaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.OtherHojinChoboGenzangakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'OtherHojinChoboGenzangaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.OtherHojinChoboGenzangakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKifukinKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokuteiKifukinKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokuteiKifukinKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKifukinKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TokuteiKifukinKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokuteiKifukinKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokuteiKifukinKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiChihoZeiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ChoseiChihoZeiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ChoseiChihoZeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiChihoZeiKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ChoseiChihoZeiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ChoseiChihoZeiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ChoseiChihoZeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJuminzeiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.JuminzeiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.JuminzeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JuminzeiKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.JuminzeiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'JuminzeiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.JuminzeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTokiJuminzei() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.SashihikiTokiJuminzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.SashihikiTokiJuminzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTokiJuminzei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.SashihikiTokiJuminzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'SashihikiTokiJuminzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.SashihikiTokiJuminzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiRyuhoKin() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TokiRyuhoKinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiRyuhoKinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiRyuhoKin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TokiRyuhoKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TokiRyuhoKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TokiRyuhoKinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsumitateShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TsumitateShihonkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsumitateShihonkin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TsumitateShihonkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TsumitateShihonkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsumitateShihonkinRate() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TsumitateShihonkinRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateShihonkinRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsumitateShihonkinRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TsumitateShihonkinRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TsumitateShihonkinRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateShihonkinRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsumitateShihonkinPercentGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TsumitateShihonkinPercentGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateShihonkinPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsumitateShihonkinPercentGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TsumitateShihonkinPercentGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TsumitateShihonkinPercentGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateShihonkinPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsumitateKishu() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TsumitateKishuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateKishuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsumitateKishu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TsumitateKishuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TsumitateKishu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateKishuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsumitateKichuZoka() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TsumitateKichuZokaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateKichuZokaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsumitateKichuZoka() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TsumitateKichuZokaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TsumitateKichuZoka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateKichuZokaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsumitateKichuGensho() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TsumitateKichuGenshoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateKichuGenshoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsumitateKichuGensho() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TsumitateKichuGenshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TsumitateKichuGensho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateKichuGenshoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsumitateKimatsu() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TsumitateKimatsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateKimatsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsumitateKimatsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TsumitateKimatsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TsumitateKimatsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateKimatsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsumitateKijunGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TsumitateKijunGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateKijunGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsumitateKijunGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TsumitateKijunGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TsumitateKijunGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TsumitateKijunGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeigakuKijunGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.TeigakuKijunGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TeigakuKijunGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeigakuKijunGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.TeigakuKijunGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'TeigakuKijunGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.TeigakuKijunGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuItenShisanJotoRiekiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuItenShisanJotoRiekiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuItenShisanJotoRiekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuItenShisanJotoRiekiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuItenShisanJotoRiekiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuItenShisanJotoRiekiGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuItenShisanJotoRiekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuHaitoEkikinFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuHaitoEkikinFusannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuHaitoEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuHaitoEkikinFusannyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuHaitoEkikinFusannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuHaitoEkikinFusannyuGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuHaitoEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuForeignEkikinFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuForeignEkikinFusannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuForeignEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
