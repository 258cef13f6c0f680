Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Common2=Jalnorex.Pap05.Common2
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    
    Partial Public Class M_HtsC06Sono2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariKakuteiKintowariChukanGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KintowariKakuteiKintowariChukanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariKakuteiKintowariChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintowariKakuteiKintowariChukanGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KintowariKakuteiKintowariChukanGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KintowariKakuteiKintowariChukanGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariKakuteiKintowariChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariNofuKintowariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KintowariNofuKintowariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariNofuKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintowariNofuKintowariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KintowariNofuKintowariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KintowariNofuKintowariGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariNofuKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuDofukenminZei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuDofukenminZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuDofukenminZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuDofukenminZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuDofukenminZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuDofukenminZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuDofukenminZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuDofukenminZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuDofukenminZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuDofukenminZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuDofukenminZeiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.NofuDofukenminZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuDofukenminZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuDofukenminZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMikomiNofuZei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.MikomiNofuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.MikomiNofuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MikomiNofuZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.MikomiNofuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'MikomiNofuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.MikomiNofuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiDofukenminZei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.SashihikiDofukenminZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiDofukenminZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiDofukenminZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.SashihikiDofukenminZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'SashihikiDofukenminZei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiDofukenminZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoSpecialKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoSpecialKazeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokyoSpecialKazeiGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoSpecialKazeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoSpecialKazeiRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokyoSpecialKazeiRitsu' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoSpecialKazeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoSpecialKazeiRitsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokyoSpecialKazeiRitsuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoSpecialKazeiZei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoSpecialKazeiZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokyoSpecialKazeiZei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoSpecialKazeiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoshichosonKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokyoshichosonKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoshichosonKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoshichosonKazeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TokyoshichosonKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokyoshichosonKazeiGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoshichosonKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoshichosonlKazeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoshichosonlKazeiRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokyoshichosonlKazeiRitsu' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoshichosonlKazeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoshichosonlKazeiRitsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokyoshichosonlKazeiRitsuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokyoshichosonlKazeiZei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokyoshichosonlKazeiZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokyoshichosonlKazeiZei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokyoshichosonlKazeiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuwariSogakuKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ShotokuwariSogakuKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariSogakuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShotokuwariSogakuKazeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ShotokuwariSogakuKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ShotokuwariSogakuKazeiGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ShotokuwariSogakuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari400UnderKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari400UnderKazeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari400UnderKazeiGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari400UnderZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari400UnderZeiRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari400UnderZeiRitsu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari400UnderZeiRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari400UnderZeiRitsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari400UnderZeiRitsuKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari400UnderZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari400UnderZeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari400UnderZeiGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari400UnderZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari800UnderKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari800UnderKazeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari800UnderKazeiGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1Shotokuwari800UnderZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1Shotokuwari800UnderZeiRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1Shotokuwari800UnderZeiRitsu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1Shotokuwari800UnderZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
