Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05Data
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsC06x05Row
        Inherits Global.System.Data.DataRow
        
        Public Property HikazeiRingyoShotokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.HikazeiRingyoShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'HikazeiRingyoShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiRingyoShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiSaikutsuShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.HikazeiSaikutsuShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiSaikutsuShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiSaikutsuShotokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.HikazeiSaikutsuShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'HikazeiSaikutsuShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiSaikutsuShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiSaikutsuShotokuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.HikazeiSaikutsuShotokuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiSaikutsuShotokuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiSaikutsuShotokuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05.HikazeiSaikutsuShotokuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'HikazeiSaikutsuShotokuGakuKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiSaikutsuShotokuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiIryoShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.HikazeiIryoShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiIryoShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiIryoShotokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.HikazeiIryoShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'HikazeiIryoShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiIryoShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiIryoShotokuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.HikazeiIryoShotokuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiIryoShotokuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiIryoShotokuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05.HikazeiIryoShotokuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'HikazeiIryoShotokuGakuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiIryoShotokuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiNogyoShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.HikazeiNogyoShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiNogyoShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiNogyoShotokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.HikazeiNogyoShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'HikazeiNogyoShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiNogyoShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiSubTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.HikazeiSubTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiSubTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiSubTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.HikazeiSubTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'HikazeiSubTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiSubTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiSubTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.HikazeiSubTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiSubTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiSubTotalKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05.HikazeiSubTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'HikazeiSubTotalKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiSubTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSahihikiShotokuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SahihikiShotokuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SahihikiShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SahihikiShotokuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.SahihikiShotokuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SahihikiShotokuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SahihikiShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSahihikiShotokuTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SahihikiShotokuTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SahihikiShotokuTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SahihikiShotokuTotalKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05.SahihikiShotokuTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SahihikiShotokuTotalKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SahihikiShotokuTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiKessonToukiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SaigaiKessonToukiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaigaiKessonToukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiKessonToukiKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.SaigaiKessonToukiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SaigaiKessonToukiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaigaiKessonToukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiKessonToukiKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SaigaiKessonToukiKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaigaiKessonToukiKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiKessonToukiKojoGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05.SaigaiKessonToukiKojoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SaigaiKessonToukiKojoGakuKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaigaiKessonToukiKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaimuKessonToukiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SaimuKessonToukiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaimuKessonToukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaimuKessonToukiKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.SaimuKessonToukiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SaimuKessonToukiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaimuKessonToukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaimuKessonToukiKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.SaimuKessonToukiKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaimuKessonToukiKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaimuKessonToukiKojoGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05.SaimuKessonToukiKojoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'SaimuKessonToukiKojoGakuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.SaimuKessonToukiKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReSahihikiShotokuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ReSahihikiShotokuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ReSahihikiShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReSahihikiShotokuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.ReSahihikiShotokuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ReSahihikiShotokuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ReSahihikiShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReSahihikiShotokuTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ReSahihikiShotokuTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ReSahihikiShotokuTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReSahihikiShotokuTotalKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05.ReSahihikiShotokuTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ReSahihikiShotokuTotalKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ReSahihikiShotokuTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinKoshoTankoSpecialKojo() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ShinKoshoTankoSpecialKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ShinKoshoTankoSpecialKojoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinKoshoTankoSpecialKojo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.ShinKoshoTankoSpecialKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ShinKoshoTankoSpecialKojo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ShinKoshoTankoSpecialKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKeieiJumbiKinSonkinsannyu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.NogyoKeieiJumbiKinSonkinsannyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.NogyoKeieiJumbiKinSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKeieiJumbiKinSonkinsannyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.NogyoKeieiJumbiKinSonkinsannyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'NogyoKeieiJumbiKinSonkinsannyu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.NogyoKeieiJumbiKinSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNoyochiAsshukuGakuSonkinsannyu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.NoyochiAsshukuGakuSonkinsannyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.NoyochiAsshukuGakuSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NoyochiAsshukuGakuSonkinsannyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.NoyochiAsshukuGakuSonkinsannyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'NoyochiAsshukuGakuSonkinsannyu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.NoyochiAsshukuGakuSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu' の "& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKukoSeibiJumbiKinSonkinsannyu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.KukoSeibiJumbiKinSonkinsannyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KukoSeibiJumbiKinSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KukoSeibiJumbiKinSonkinsannyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.KukoSeibiJumbiKinSonkinsannyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'KukoSeibiJumbiKinSonkinsannyu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KukoSeibiJumbiKinSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChubuKukoSeibiJumbiKinSonkinsannyu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ChubuKukoSeibiJumbiKinSonkinsannyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ChubuKukoSeibiJumbiKinSonkinsannyuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
