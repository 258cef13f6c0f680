Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x07Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x07Row
        Inherits Global.System.Data.DataRow
        
		Public Property KeizokuKoyoZokaRate() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsB06x07.KeizokuKoyoZokaRateColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KeizokuKoyoZokaRate' の値は DBNull で"& _ 
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KeizokuKoyoZokaRateColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoZokaRateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KeizokuKoyoZokaRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KeizokuKoyoZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property KeizokuKoyoZokaRateKbn() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.KeizokuKoyoZokaRateKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KeizokuKoyoZokaRateKbn' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KeizokuKoyoZokaRateKbnColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoTekiyoYoken2() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KeizokuKoyoTekiyoYoken2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KeizokuKoyoTekiyoYoken2Column.ColumnName) = value
            End Set
        End Property
        
		Public Property KeizokuKoyoTekiyoYoken2() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.KeizokuKoyoTekiyoYoken2Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KeizokuKoyoTekiyoYoken2' の値は DBNull"& _ 
							" です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KeizokuKoyoTekiyoYoken2Column.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoTekiyoYoken3() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KeizokuKoyoTekiyoYoken3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KeizokuKoyoTekiyoYoken3Column.ColumnName) = value
            End Set
        End Property
        
		Public Property KeizokuKoyoTekiyoYoken3() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.KeizokuKoyoTekiyoYoken3Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KeizokuKoyoTekiyoYoken3' の値は DBNull"& _ 
							" です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KeizokuKoyoTekiyoYoken3Column.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoSpecialKojoHantei1() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.SangyoKyosoSpecialKojoHantei1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.SangyoKyosoSpecialKojoHantei1Column.ColumnName) = value
            End Set
        End Property
        
		Public Property SangyoKyosoSpecialKojoHantei1() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.SangyoKyosoSpecialKojoHantei1Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'SangyoKyosoSpecialKojoHantei1' の値は"& _ 
							" DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.SangyoKyosoSpecialKojoHantei1Column.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShokyakuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokiShokyakuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokiShokyakuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property TokiShokyakuSogaku() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsB06x07.TokiShokyakuSogakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokiShokyakuSogaku' の値は DBNull で"& _ 
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.TokiShokyakuSogakuColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShokyakuSogakuSotogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokiShokyakuSogakuSotogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokiShokyakuSogakuSotogakuColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property TokiShokyakuSogakuSotogaku() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsB06x07.TokiShokyakuSogakuSotogakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokiShokyakuSogakuSotogaku' の値は DBN"& _ 
							"ull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.TokiShokyakuSogakuSotogakuColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteizeigakuKojoKiteiTekiyoHantei() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TokuteizeigakuKojoKiteiTekiyoHanteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TokuteizeigakuKojoKiteiTekiyoHanteiColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property TokuteizeigakuKojoKiteiTekiyoHantei() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.TokuteizeigakuKojoKiteiTekiyoHanteiColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TokuteizeigakuKojoKiteiTekiyoHantei' の"& _ 
							"値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.TokuteizeigakuKojoKiteiTekiyoHanteiColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokunaisetsubiTekiyoYoken() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KokunaisetsubiTekiyoYokenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KokunaisetsubiTekiyoYokenColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property KokunaisetsubiTekiyoYoken() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.KokunaisetsubiTekiyoYokenColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KokunaisetsubiTekiyoYoken' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KokunaisetsubiTekiyoYokenColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoSpecialKojoHantei2() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.SangyoKyosoSpecialKojoHantei2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.SangyoKyosoSpecialKojoHantei2Column.ColumnName) = value
            End Set
        End Property
        
		Public Property SangyoKyosoSpecialKojoHantei2() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.SangyoKyosoSpecialKojoHantei2Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'SangyoKyosoSpecialKojoHantei2' の値は"& _ 
							" DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.SangyoKyosoSpecialKojoHantei2Column.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKijunShotokuKingakuBunshi() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunshiColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property KijunShotokuKingakuBunshi() As Integer
			Get
				Try 
					Return NullReplace.NInt(Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunshiColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KijunShotokuKingakuBunshi' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunshiColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKijunShotokuKingakuBunshiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunshiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunshiKbnColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property KijunShotokuKingakuBunshiKbn() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunshiKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KijunShotokuKingakuBunshiKbn' の値は D"& _ 
							"BNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunshiKbnColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKijunShotokuKingakuBunbo() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunboColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property KijunShotokuKingakuBunbo() As Integer
			Get
				Try 
					Return NullReplace.NInt(Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunboColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KijunShotokuKingakuBunbo' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunboColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKijunShotokuKingakuBunboKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunboKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunboKbnColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property KijunShotokuKingakuBunboKbn() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunboKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KijunShotokuKingakuBunboKbn' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KijunShotokuKingakuBunboKbnColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKijunShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KijunShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KijunShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property KijunShotokuKingaku() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsB06x07.KijunShotokuKingakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KijunShotokuKingaku' の値は DBNull で"& _ 
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KijunShotokuKingakuColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKijunShotokuKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KijunShotokuKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KijunShotokuKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property KijunShotokuKingakuKbn() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.KijunShotokuKingakuKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KijunShotokuKingakuKbn' の値は DBNull"& _ 
							" です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.KijunShotokuKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyonendoKijunShotokuKingakuKei() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.ZenJigyonendoKijunShotokuKingakuKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ZenJigyonendoKijunShotokuKingakuKeiColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property ZenJigyonendoKijunShotokuKingakuKei() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsB06x07.ZenJigyonendoKijunShotokuKingakuKeiColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'ZenJigyonendoKijunShotokuKingakuKei' "& _ 
							"の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.ZenJigyonendoKijunShotokuKingakuKeiColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKingakuTekiyoYoken() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.ShotokuKingakuTekiyoYokenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.ShotokuKingakuTekiyoYokenColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property ShotokuKingakuTekiyoYoken() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsB06x07.ShotokuKingakuTekiyoYokenColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'ShotokuKingakuTekiyoYoken' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.ShotokuKingakuTekiyoYokenColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKoyoshaKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TekiyoKoyoshaKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TekiyoKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property TekiyoKoyoshaKyuyoShikyuGaku() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsB06x07.TekiyoKoyoshaKyuyoShikyuGakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TekiyoKoyoshaKyuyoShikyuGaku' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.TekiyoKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKyuyoTashaShiharaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TekiyoKyuyoTashaShiharaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TekiyoKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property TekiyoKyuyoTashaShiharaiGaku() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsB06x07.TekiyoKyuyoTashaShiharaiGakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TekiyoKyuyoTashaShiharaiGaku' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.TekiyoKyuyoTashaShiharaiGakuColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKoyoAnteiJoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TekiyoKoyoAnteiJoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TekiyoKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property TekiyoKoyoAnteiJoseiGaku() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsB06x07.TekiyoKoyoAnteiJoseiGakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TekiyoKoyoAnteiJoseiGaku' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.TekiyoKoyoAnteiJoseiGakuColumn.ColumnName) = value
			End Set
		End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.TekiyoSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.TekiyoSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
		Public Property TekiyoSashihikiGaku() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsB06x07.TekiyoSashihikiGakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'TekiyoSashihikiGaku' の値は DBNull で"& _ 
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsB06x07.TekiyoSashihikiGakuColumn.ColumnName) = value
			End Set
		End Property
        
    End Class
    
End Class
End Namespace
