Namespace Pap05.Hts.Data2025
Partial Public Class HtsB03x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB03x01Row
        Inherits Global.System.Data.DataRow
        
        Public Property ShotokuForeignEkikinFusannyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuForeignEkikinFusannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuForeignEkikinFusannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuForeignEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuForeignEkikinFusannyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuForeignEkikinFusannyuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuForeignEkikinFusannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuForeignEkikinFusannyuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB03x01.ShotokuForeignEkikinFusannyuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuForeignEkikinFusannyuGakuKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuForeignEkikinFusannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuJuzoEkikinFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuJuzoEkikinFusannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuJuzoEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuJuzoEkikinFusannyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuJuzoEkikinFusannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuJuzoEkikinFusannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuJuzoEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKampuKin() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuKampuKinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuKampuKinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKampuKin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuKampuKinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuKampuKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuKampuKinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKessonkinTokikojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuKessonkinTokikojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuKessonkinTokikojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKessonkinTokikojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuKessonkinTokikojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuKessonkinTokikojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuKessonkinTokikojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuChukanSaigaiKessonEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuChukanSaigaiKessonEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuChukanSaigaiKessonEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuChukanSaigaiKessonEkikinSannyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuChukanSaigaiKessonEkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuChukanSaigaiKessonEkikinSannyuGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuChukanSaigaiKessonEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuTankoKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuTankoKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuTankoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuTankoKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuTankoKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuTankoKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuTankoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuShipSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuShipSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuShipSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuShipSonkinSannyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuShipSonkinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuShipSonkinSannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuShipSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuShipSonkinSannyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuShipSonkinSannyuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuShipSonkinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuShipSonkinSannyuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB03x01.ShotokuShipSonkinSannyuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuShipSonkinSannyuGakuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuShipSonkinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuShipEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuShipEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuShipEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuShipEkikinSannyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuShipEkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuShipEkikinSannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuShipEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuShipEkikinSannyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuShipEkikinSannyuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuShipEkikinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuShipEkikinSannyuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB03x01.ShotokuShipEkikinSannyuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuShipEkikinSannyuGakuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuShipEkikinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuPatentJotoSpecialKojo() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuPatentJotoSpecialKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuPatentJotoSpecialKojoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuPatentJotoSpecialKojo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuPatentJotoSpecialKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuPatentJotoSpecialKojo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuPatentJotoSpecialKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuTokubetsuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuTokubetsuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuTokubetsuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuTokubetsuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuTokubetsuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuTokubetsuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuTokubetsuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuChoseiEkikinSannyugaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuChoseiEkikinSannyugakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuChoseiEkikinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuChoseiEkikinSannyugaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuChoseiEkikinSannyugakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuChoseiEkikinSannyugaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuChoseiEkikinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuShuyoKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuShuyoKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuShuyoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuShuyoKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuShuyoKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuShuyoKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuShuyoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokSpecialKanjokuriireSonkinSannyugaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokSpecialKanjokuriireSonkinSannyugakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokSpecialKanjokuriireSonkinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokSpecialKanjokuriireSonkinSannyugaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokSpecialKanjokuriireSonkinSannyugakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokSpecialKanjokuriireSonkinSannyugaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokSpecialKanjokuriireSonkinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokSpecialKanjoTorikuzushiEkikinSannyugaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokSpecialKanjoTorikuzushiEkikinSannyugakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokSpecialKanjoTorikuzushiEkikinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokSpecialKanjoTorikuzushiEkikinSannyugaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokSpecialKanjoTorikuzushiEkikinSannyugakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokSpecialKanjoTorikuzushiEkikinSannyugaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokSpecialKanjoTorikuzushiEkikinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuBeefKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuBeefKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuBeefKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuBeefKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuBeefKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuBeefKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuBeefKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuBeefKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuBeefKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuBeefKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuBeefKojoGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB03x01.ShotokuBeefKojoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuBeefKojoGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuBeefKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuRyuhoSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuRyuhoSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuRyuhoSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuRyuhoSonkinSannyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuRyuhoSonkinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuRyuhoSonkinSannyuGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuRyuhoSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuRyuhoEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuRyuhoEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuRyuhoEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuRyuhoEkikinSannyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB03x01.ShotokuRyuhoEkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB03x01' にある列 'ShotokuRyuhoEkikinSannyuGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuRyuhoEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuSubTotal() As Object
            Get
                Return Me(Me.tableM_HtsB03x01.ShotokuSubTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB03x01.ShotokuSubTotalColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
