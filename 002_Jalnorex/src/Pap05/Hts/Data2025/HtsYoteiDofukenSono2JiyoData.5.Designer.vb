Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports System

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2JiyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenSono2JiyoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiShotokuwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShotokuwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D1NofuJigyoZeiShotokuwariGaku
        '''</summary>
        Public Property D1NofuJigyoZeiShotokuwariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShotokuwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1NofuJigyoZeiShotokuwariGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiFukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D1NofuJigyoZeiFukakachiGaku
        '''</summary>
        Public Property D1NofuJigyoZeiFukakachiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiFukakachiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1NofuJigyoZeiFukakachiGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiShihonGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShihonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D1NofuJigyoZeiShihonGaku
        '''</summary>
        Public Property D1NofuJigyoZeiShihonGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShihonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1NofuJigyoZeiShihonGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D1NofuJigyoZeiShunyuGaku
        '''</summary>
        Public Property D1NofuJigyoZeiShunyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShunyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1NofuJigyoZeiShunyuGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiShotokuwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShotokuwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D3NofuJigyoZeiShotokuwariGaku
        '''</summary>
        Public Property D3NofuJigyoZeiShotokuwariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShotokuwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3NofuJigyoZeiShotokuwariGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiFukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D3NofuJigyoZeiFukakachiGaku
        '''</summary>
        Public Property D3NofuJigyoZeiFukakachiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiFukakachiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3NofuJigyoZeiFukakachiGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiShihonGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShihonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D3NofuJigyoZeiShihonGaku
        '''</summary>
        Public Property D3NofuJigyoZeiShihonGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShihonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3NofuJigyoZeiShihonGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3NofuJigyoZeiShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D3NofuJigyoZeiShunyuGaku
        '''</summary>
        Public Property D3NofuJigyoZeiShunyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShunyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3NofuJigyoZeiShunyuGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D1ShotokuwariKazei
        '''</summary>
        Public Property D1ShotokuwariKazei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ShotokuwariKazei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D1ShotokuwariZeiritsu
        '''</summary>
        Public Property D1ShotokuwariZeiritsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ShotokuwariZeiritsu' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D1ShotokuwariZeigaku
        '''</summary>
        Public Property D1ShotokuwariZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D1ShotokuwariZeigaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1ShotokuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShotokuwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D3ShotokuwariKazei
        '''</summary>
        Public Property D3ShotokuwariKazei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ShotokuwariKazei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShotokuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D3ShotokuwariZeiritsu
        '''</summary>
        Public Property D3ShotokuwariZeiritsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ShotokuwariZeiritsu' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShotokuwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: D3ShotokuwariZeigaku
        '''</summary>
        Public Property D3ShotokuwariZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'D3ShotokuwariZeigaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3ShotokuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalChihoHojin() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TotalChihoHojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TotalChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: TotalChihoHojin
        '''</summary>
        Public Property TotalChihoHojin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TotalChihoHojinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'TotalChihoHojin' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TotalChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasokeiriKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.KasokeiriKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.KasokeiriKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: KasokeiriKojogaku
        '''</summary>
        Public Property KasokeiriKojogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.KasokeiriKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'KasokeiriKojogaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.KasokeiriKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSozeiKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.SozeiKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.SozeiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: SozeiKojogaku
        '''</summary>
        Public Property SozeiKojogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.SozeiKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'SozeiKojogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.SozeiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuChihoHojin() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.NofuChihoHojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.NofuChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: NofuChihoHojin
        '''</summary>
        Public Property NofuChihoHojin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.NofuChihoHojinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'NofuChihoHojin' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.NofuChihoHojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: RowVersion
        '''</summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'RowVersion' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''元データベース列の名前空間: HtsData、テーブル: M_HtsYoteiDofukenSono2Jiyo、列: LastUpdateUserID
        '''</summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'LastUpdateUserID' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
