Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x05Row
        Inherits Global.System.Data.DataRow
        
        Public Property ChubuKukoSeibiJumbiKinSonkinsannyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.ChubuKukoSeibiJumbiKinSonkinsannyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ChubuKukoSeibiJumbiKinSonkinsannyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ChubuKukoSeibiJumbiKinSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaitoshiJumbiKinSonkinsannyu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SaitoshiJumbiKinSonkinsannyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaitoshiJumbiKinSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaitoshiJumbiKinSonkinsannyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.SaitoshiJumbiKinSonkinsannyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SaitoshiJumbiKinSonkinsannyu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaitoshiJumbiKinSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokubetsuJigyoEkikinsannyu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.TokubetsuJigyoEkikinsannyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.TokubetsuJigyoEkikinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokubetsuJigyoEkikinsannyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.TokubetsuJigyoEkikinsannyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'TokubetsuJigyoEkikinsannyu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.TokubetsuJigyoEkikinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokubetsuJigyoSonkinsannyu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.TokubetsuJigyoSonkinsannyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.TokubetsuJigyoSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokubetsuJigyoSonkinsannyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.TokubetsuJigyoSonkinsannyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'TokubetsuJigyoSonkinsannyu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.TokubetsuJigyoSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPatentJotoSpecialKojoSogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.PatentJotoSpecialKojoSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.PatentJotoSpecialKojoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PatentJotoSpecialKojoSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.PatentJotoSpecialKojoSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'PatentJotoSpecialKojoSogaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.PatentJotoSpecialKojoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ShotokuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.ShotokuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ShotokuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ShotokuTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ShotokuTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuTotalKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05.ShotokuTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ShotokuTotalKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ShotokuTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignKimatsuJugyosha() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ForeignKimatsuJugyoshaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ForeignKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignKimatsuJugyosha() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.ForeignKimatsuJugyoshaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ForeignKimatsuJugyosha' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ForeignKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignKimatsuSoJugyosha() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ForeignKimatsuSoJugyoshaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ForeignKimatsuSoJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignKimatsuSoJugyosha() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.ForeignKimatsuSoJugyoshaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ForeignKimatsuSoJugyosha' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ForeignKimatsuSoJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignJigyoShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ForeignJigyoShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ForeignJigyoShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignJigyoShotokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.ForeignJigyoShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ForeignJigyoShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ForeignJigyoShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaikutsuSanteiShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SaikutsuSanteiShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaikutsuSanteiShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaikutsuSanteiShotokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.SaikutsuSanteiShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SaikutsuSanteiShotokuGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaikutsuSanteiShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaikutsuSeisanhinShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SaikutsuSeisanhinShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaikutsuSeisanhinShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaikutsuSeisanhinShunyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.SaikutsuSeisanhinShunyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SaikutsuSeisanhinShunyuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaikutsuSeisanhinShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaikutsuKobutsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SaikutsuKobutsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaikutsuKobutsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaikutsuKobutsuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.SaikutsuKobutsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SaikutsuKobutsuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaikutsuKobutsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaikutsuJigyoShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SaikutsuJigyoShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaikutsuJigyoShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaikutsuJigyoShotokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.SaikutsuJigyoShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SaikutsuJigyoShotokuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaikutsuJigyoShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBiko() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.BikoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.BikoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Biko() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05.BikoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'Biko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.BikoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsC06x05.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIryoHojinShotokuKeisanSakuseiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.IryoHojinShotokuKeisanSakuseiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIryoHojinShotokuKeisanSakuseiKbnNull()
            Me(Me.tableM_HtsC06x05.IryoHojinShotokuKeisanSakuseiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.ShotokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuGakuNull()
            Me(Me.tableM_HtsC06x05.ShotokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.ShotokuGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuGakuKbnNull()
            Me(Me.tableM_HtsC06x05.ShotokuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasanShotokuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.KasanShotokuZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasanShotokuZeigakuNull()
            Me(Me.tableM_HtsC06x05.KasanShotokuZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasanBumpaiChoseiForeignGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.KasanBumpaiChoseiForeignGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasanBumpaiChoseiForeignGakuNull()
            Me(Me.tableM_HtsC06x05.KasanBumpaiChoseiForeignGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasanReserveKuriireGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.KasanReserveKuriireGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasanReserveKuriireGakuNull()
            Me(Me.tableM_HtsC06x05.KasanReserveKuriireGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasanForeignZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.KasanForeignZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasanForeignZeigakuNull()
            Me(Me.tableM_HtsC06x05.KasanForeignZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasanItenShisanJotoRiekiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.KasanItenShisanJotoRiekiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasanItenShisanJotoRiekiGakuNull()
            Me(Me.tableM_HtsC06x05.KasanItenShisanJotoRiekiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasanSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.KasanSubTotalColumn.ColumnName)
        End Function
        
    End Class
    
End Class
End Namespace
