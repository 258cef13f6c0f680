Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x04MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x04MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x04MeisaiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnCountryName As Global.System.Data.DataColumn
        
        Private columnShotokuShurui As Global.System.Data.DataColumn
        
        Private columnZeiShumoku As Global.System.Data.DataColumn
        
        Private columnNofuKakuteibi As Global.System.Data.DataColumn
        
        Private columnGensenShinkokuFukaKbn As Global.System.Data.DataColumn
        
        Private columnJigyoNendoCalcKikanFrom As Global.System.Data.DataColumn
        
        Private columnJigyoNendoCalcKikanTo As Global.System.Data.DataColumn
        
        Private columnYenExchangeRate As Global.System.Data.DataColumn
        
        Private columnNofuForeignKazeiHyojunCurrencyName As Global.System.Data.DataColumn
        
        Private columnNofuForeignKazeiHyojun As Global.System.Data.DataColumn
        
        Private columnNofuForeignZeiritsu As Global.System.Data.DataColumn
        
        Private columnNofuForeignZeigaku As Global.System.Data.DataColumn
        
        Private columnNofuForeignZeigakuKbn As Global.System.Data.DataColumn
        
        Private columnNofuForeignZeigakuKojo As Global.System.Data.DataColumn
        
        Private columnNofuForeignNofuZeigaku As Global.System.Data.DataColumn
        
        Private columnMinashiForeigKisoJoyaku As Global.System.Data.DataColumn
        
        Private columnMinashiForeignKaziHyojun As Global.System.Data.DataColumn
        
        Private columnMinashiForeignZeiritsu As Global.System.Data.DataColumn
        
        Private columnMinashiForeignZeigaku As Global.System.Data.DataColumn
        
        Private columnMinashiForeignZeigakuKbn As Global.System.Data.DataColumn
        
        Private columnMinashiForeignZeigakuKojo As Global.System.Data.DataColumn
        
        Private columnMinashiForeignNofuZeigaku As Global.System.Data.DataColumn
        
        Private columnMinashiForeignHojinZeigaku As Global.System.Data.DataColumn
        
        Private columnKojoTaishoForeignHojinZeigaku As Global.System.Data.DataColumn
        
        Private columnKojoTaishoForeignKojoHojinzeiGaku As Global.System.Data.DataColumn
        
        Private columnKojoTaishoForeignKojoHojinzeiGakuKbn As Global.System.Data.DataColumn
        
        Private columnKojoTaishoForeignNofuUp As Global.System.Data.DataColumn
        
        Private columnKojoTaishoForeignNofuUpKbn As Global.System.Data.DataColumn
        
        Private columnKojoTaishoForeignNofuDown As Global.System.Data.DataColumn
        
        Private columnKojoTaishoForeignMinashiUp As Global.System.Data.DataColumn
        
        Private columnKojoTaishoForeignMinashiUpKbn As Global.System.Data.DataColumn
        
        Private columnKojoTaishoForeignMinashiDown As Global.System.Data.DataColumn
        
        Private columnForeignIdoNofuZogenKingaku As Global.System.Data.DataColumn
        
        Private columnForeignIdoNofuZogenKingakuCalc1Up As Global.System.Data.DataColumn
        
        Private columnForeignIdoNofuZogenKingakuCalc1UpKbn As Global.System.Data.DataColumn
        
        Private columnForeignIdoNofuZogenKingakuCalc1Down As Global.System.Data.DataColumn
        
        Private columnForeignIdoNofuZogenKingakuCalc2Up As Global.System.Data.DataColumn
        
        Private columnForeignIdoNofuZogenKingakuCalc2UpKbn As Global.System.Data.DataColumn
        
        Private columnForeignIdoNofuZogenKingakuCalc2Down As Global.System.Data.DataColumn
        
        Private columnForeignIdoMinashiZogenKingaku As Global.System.Data.DataColumn
        
        Private columnForeignIdoMinashiZogenKingakuCalc1Up As Global.System.Data.DataColumn
        
        Private columnForeignIdoMinashiZogenKingakuCalc1UpKbn As Global.System.Data.DataColumn
        
        Private columnForeignIdoMinashiZogenKingakuCalc1Down As Global.System.Data.DataColumn
        
        Private columnForeignIdoMinashiZogenKingakuCalc2Up As Global.System.Data.DataColumn
        
        Private columnForeignIdoMinashiZogenKingakuCalc2UpKbn As Global.System.Data.DataColumn
        
        Private columnForeignIdoMinashiZogenKingakuCalc2Down As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoNofuZogenKingakuCalc1UpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoNofuZogenKingakuCalc1UpKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoNofuZogenKingakuCalc1DownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoNofuZogenKingakuCalc1Down
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoNofuZogenKingakuCalc2UpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoNofuZogenKingakuCalc2Up
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoNofuZogenKingakuCalc2UpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoNofuZogenKingakuCalc2UpKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoNofuZogenKingakuCalc2DownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoNofuZogenKingakuCalc2Down
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoMinashiZogenKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoMinashiZogenKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoMinashiZogenKingakuCalc1UpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoMinashiZogenKingakuCalc1Up
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoMinashiZogenKingakuCalc1UpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoMinashiZogenKingakuCalc1UpKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoMinashiZogenKingakuCalc1DownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoMinashiZogenKingakuCalc1Down
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoMinashiZogenKingakuCalc2UpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoMinashiZogenKingakuCalc2Up
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoMinashiZogenKingakuCalc2UpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoMinashiZogenKingakuCalc2UpKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignIdoMinashiZogenKingakuCalc2DownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoMinashiZogenKingakuCalc2Down
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x04MeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsB06x04MeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x04MeisaiRowChanging As M_HtsB06x04MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x04MeisaiRowChanged As M_HtsB06x04MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x04MeisaiRowDeleting As M_HtsB06x04MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x04MeisaiRowDeleted As M_HtsB06x04MeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x04MeisaiRow(ByVal row As M_HtsB06x04MeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x04MeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal MeisaiID As Integer,  _
                    ByVal CountryName As String,  _
                    ByVal ShotokuShurui As String,  _
                    ByVal ZeiShumoku As String,  _
                    ByVal NofuKakuteibi As Date,  _
                    ByVal GensenShinkokuFukaKbn As String,  _
                    ByVal JigyoNendoCalcKikanFrom As Date,  _
                    ByVal JigyoNendoCalcKikanTo As Date,  _
                    ByVal YenExchangeRate As Decimal,  _
                    ByVal NofuForeignKazeiHyojunCurrencyName As String,  _
                    ByVal NofuForeignKazeiHyojun As Decimal,  _
                    ByVal NofuForeignZeiritsu As Decimal,  _
                    ByVal NofuForeignZeigaku As Decimal,  _
                    ByVal NofuForeignZeigakuKbn As Boolean,  _
                    ByVal NofuForeignZeigakuKojo As Decimal,  _
                    ByVal NofuForeignNofuZeigaku As Decimal,  _
                    ByVal MinashiForeigKisoJoyaku As String,  _
                    ByVal MinashiForeignKaziHyojun As Decimal,  _
                    ByVal MinashiForeignZeiritsu As Decimal,  _
                    ByVal MinashiForeignZeigaku As Decimal,  _
                    ByVal MinashiForeignZeigakuKbn As Boolean,  _
                    ByVal MinashiForeignZeigakuKojo As Decimal,  _
                    ByVal MinashiForeignNofuZeigaku As Decimal,  _
                    ByVal MinashiForeignHojinZeigaku As Decimal,  _
                    ByVal KojoTaishoForeignHojinZeigaku As Decimal,  _
                    ByVal KojoTaishoForeignKojoHojinzeiGaku As Decimal,  _
                    ByVal KojoTaishoForeignKojoHojinzeiGakuKbn As Boolean,  _
                    ByVal KojoTaishoForeignNofuUp As Decimal,  _
                    ByVal KojoTaishoForeignNofuUpKbn As Boolean,  _
                    ByVal KojoTaishoForeignNofuDown As Decimal,  _
                    ByVal KojoTaishoForeignMinashiUp As Decimal,  _
                    ByVal KojoTaishoForeignMinashiUpKbn As Boolean,  _
                    ByVal KojoTaishoForeignMinashiDown As Decimal,  _
                    ByVal ForeignIdoNofuZogenKingaku As Decimal,  _
                    ByVal ForeignIdoNofuZogenKingakuCalc1Up As Decimal,  _
                    ByVal ForeignIdoNofuZogenKingakuCalc1UpKbn As Boolean,  _
                    ByVal ForeignIdoNofuZogenKingakuCalc1Down As Decimal,  _
                    ByVal ForeignIdoNofuZogenKingakuCalc2Up As Decimal,  _
                    ByVal ForeignIdoNofuZogenKingakuCalc2UpKbn As Boolean,  _
                    ByVal ForeignIdoNofuZogenKingakuCalc2Down As Decimal,  _
                    ByVal ForeignIdoMinashiZogenKingaku As Decimal,  _
                    ByVal ForeignIdoMinashiZogenKingakuCalc1Up As Decimal,  _
                    ByVal ForeignIdoMinashiZogenKingakuCalc1UpKbn As Boolean,  _
                    ByVal ForeignIdoMinashiZogenKingakuCalc1Down As Decimal,  _
                    ByVal ForeignIdoMinashiZogenKingakuCalc2Up As Decimal,  _
                    ByVal ForeignIdoMinashiZogenKingakuCalc2UpKbn As Boolean,  _
                    ByVal ForeignIdoMinashiZogenKingakuCalc2Down As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x04MeisaiRow
            Dim rowM_HtsB06x04MeisaiRow As M_HtsB06x04MeisaiRow = CType(Me.NewRow,M_HtsB06x04MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, CountryName, ShotokuShurui, ZeiShumoku, NofuKakuteibi, GensenShinkokuFukaKbn, JigyoNendoCalcKikanFrom, JigyoNendoCalcKikanTo, YenExchangeRate, NofuForeignKazeiHyojunCurrencyName, NofuForeignKazeiHyojun, NofuForeignZeiritsu, NofuForeignZeigaku, NofuForeignZeigakuKbn, NofuForeignZeigakuKojo, NofuForeignNofuZeigaku, MinashiForeigKisoJoyaku, MinashiForeignKaziHyojun, MinashiForeignZeiritsu, MinashiForeignZeigaku, MinashiForeignZeigakuKbn, MinashiForeignZeigakuKojo, MinashiForeignNofuZeigaku, MinashiForeignHojinZeigaku, KojoTaishoForeignHojinZeigaku, KojoTaishoForeignKojoHojinzeiGaku, KojoTaishoForeignKojoHojinzeiGakuKbn, KojoTaishoForeignNofuUp, KojoTaishoForeignNofuUpKbn, KojoTaishoForeignNofuDown, KojoTaishoForeignMinashiUp, KojoTaishoForeignMinashiUpKbn, KojoTaishoForeignMinashiDown, ForeignIdoNofuZogenKingaku, ForeignIdoNofuZogenKingakuCalc1Up, ForeignIdoNofuZogenKingakuCalc1UpKbn, ForeignIdoNofuZogenKingakuCalc1Down, ForeignIdoNofuZogenKingakuCalc2Up, ForeignIdoNofuZogenKingakuCalc2UpKbn, ForeignIdoNofuZogenKingakuCalc2Down, ForeignIdoMinashiZogenKingaku, ForeignIdoMinashiZogenKingakuCalc1Up, ForeignIdoMinashiZogenKingakuCalc1UpKbn, ForeignIdoMinashiZogenKingakuCalc1Down, ForeignIdoMinashiZogenKingakuCalc2Up, ForeignIdoMinashiZogenKingakuCalc2UpKbn, ForeignIdoMinashiZogenKingakuCalc2Down, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x04MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB06x04MeisaiRow)
            Return rowM_HtsB06x04MeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB06x04MeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB06x04MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x04MeisaiDataTable = CType(MyBase.Clone,M_HtsB06x04MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x04MeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnCountryName = MyBase.Columns("CountryName")
            Me.columnShotokuShurui = MyBase.Columns("ShotokuShurui")
            Me.columnZeiShumoku = MyBase.Columns("ZeiShumoku")
            Me.columnNofuKakuteibi = MyBase.Columns("NofuKakuteibi")
            Me.columnGensenShinkokuFukaKbn = MyBase.Columns("GensenShinkokuFukaKbn")
            Me.columnJigyoNendoCalcKikanFrom = MyBase.Columns("JigyoNendoCalcKikanFrom")
            Me.columnJigyoNendoCalcKikanTo = MyBase.Columns("JigyoNendoCalcKikanTo")
            Me.columnYenExchangeRate = MyBase.Columns("YenExchangeRate")
            Me.columnNofuForeignKazeiHyojunCurrencyName = MyBase.Columns("NofuForeignKazeiHyojunCurrencyName")
            Me.columnNofuForeignKazeiHyojun = MyBase.Columns("NofuForeignKazeiHyojun")
            Me.columnNofuForeignZeiritsu = MyBase.Columns("NofuForeignZeiritsu")
            Me.columnNofuForeignZeigaku = MyBase.Columns("NofuForeignZeigaku")
            Me.columnNofuForeignZeigakuKbn = MyBase.Columns("NofuForeignZeigakuKbn")
            Me.columnNofuForeignZeigakuKojo = MyBase.Columns("NofuForeignZeigakuKojo")
            Me.columnNofuForeignNofuZeigaku = MyBase.Columns("NofuForeignNofuZeigaku")
            Me.columnMinashiForeigKisoJoyaku = MyBase.Columns("MinashiForeigKisoJoyaku")
            Me.columnMinashiForeignKaziHyojun = MyBase.Columns("MinashiForeignKaziHyojun")
            Me.columnMinashiForeignZeiritsu = MyBase.Columns("MinashiForeignZeiritsu")
            Me.columnMinashiForeignZeigaku = MyBase.Columns("MinashiForeignZeigaku")
            Me.columnMinashiForeignZeigakuKbn = MyBase.Columns("MinashiForeignZeigakuKbn")
            Me.columnMinashiForeignZeigakuKojo = MyBase.Columns("MinashiForeignZeigakuKojo")
            Me.columnMinashiForeignNofuZeigaku = MyBase.Columns("MinashiForeignNofuZeigaku")
            Me.columnMinashiForeignHojinZeigaku = MyBase.Columns("MinashiForeignHojinZeigaku")
            Me.columnKojoTaishoForeignHojinZeigaku = MyBase.Columns("KojoTaishoForeignHojinZeigaku")
            Me.columnKojoTaishoForeignKojoHojinzeiGaku = MyBase.Columns("KojoTaishoForeignKojoHojinzeiGaku")
            Me.columnKojoTaishoForeignKojoHojinzeiGakuKbn = MyBase.Columns("KojoTaishoForeignKojoHojinzeiGakuKbn")
            Me.columnKojoTaishoForeignNofuUp = MyBase.Columns("KojoTaishoForeignNofuUp")
            Me.columnKojoTaishoForeignNofuUpKbn = MyBase.Columns("KojoTaishoForeignNofuUpKbn")
            Me.columnKojoTaishoForeignNofuDown = MyBase.Columns("KojoTaishoForeignNofuDown")
            Me.columnKojoTaishoForeignMinashiUp = MyBase.Columns("KojoTaishoForeignMinashiUp")
            Me.columnKojoTaishoForeignMinashiUpKbn = MyBase.Columns("KojoTaishoForeignMinashiUpKbn")
            Me.columnKojoTaishoForeignMinashiDown = MyBase.Columns("KojoTaishoForeignMinashiDown")
            Me.columnForeignIdoNofuZogenKingaku = MyBase.Columns("ForeignIdoNofuZogenKingaku")
            Me.columnForeignIdoNofuZogenKingakuCalc1Up = MyBase.Columns("ForeignIdoNofuZogenKingakuCalc1Up")
            Me.columnForeignIdoNofuZogenKingakuCalc1UpKbn = MyBase.Columns("ForeignIdoNofuZogenKingakuCalc1UpKbn")
            Me.columnForeignIdoNofuZogenKingakuCalc1Down = MyBase.Columns("ForeignIdoNofuZogenKingakuCalc1Down")
            Me.columnForeignIdoNofuZogenKingakuCalc2Up = MyBase.Columns("ForeignIdoNofuZogenKingakuCalc2Up")
            Me.columnForeignIdoNofuZogenKingakuCalc2UpKbn = MyBase.Columns("ForeignIdoNofuZogenKingakuCalc2UpKbn")
            Me.columnForeignIdoNofuZogenKingakuCalc2Down = MyBase.Columns("ForeignIdoNofuZogenKingakuCalc2Down")
            Me.columnForeignIdoMinashiZogenKingaku = MyBase.Columns("ForeignIdoMinashiZogenKingaku")
            Me.columnForeignIdoMinashiZogenKingakuCalc1Up = MyBase.Columns("ForeignIdoMinashiZogenKingakuCalc1Up")
            Me.columnForeignIdoMinashiZogenKingakuCalc1UpKbn = MyBase.Columns("ForeignIdoMinashiZogenKingakuCalc1UpKbn")
            Me.columnForeignIdoMinashiZogenKingakuCalc1Down = MyBase.Columns("ForeignIdoMinashiZogenKingakuCalc1Down")
            Me.columnForeignIdoMinashiZogenKingakuCalc2Up = MyBase.Columns("ForeignIdoMinashiZogenKingakuCalc2Up")
            Me.columnForeignIdoMinashiZogenKingakuCalc2UpKbn = MyBase.Columns("ForeignIdoMinashiZogenKingakuCalc2UpKbn")
            Me.columnForeignIdoMinashiZogenKingakuCalc2Down = MyBase.Columns("ForeignIdoMinashiZogenKingakuCalc2Down")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
