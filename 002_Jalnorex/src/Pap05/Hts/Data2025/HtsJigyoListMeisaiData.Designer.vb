Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsJigyoListMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsJigyoListMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsJigyoListMeisaiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnTodofukenCode As Global.System.Data.DataColumn
        
        Private columnTodofukenName As Global.System.Data.DataColumn
        
        Private columnJigyoNofuGaku As Global.System.Data.DataColumn
        
        Private columnJigyoChukanNofu As Global.System.Data.DataColumn
        
        Private columnJigyoShinkokuNofuUp As Global.System.Data.DataColumn
        
        Private columnJigyoShinkokuNofuDown As Global.System.Data.DataColumn
        
        Private columnJigyoMikomiNofu As Global.System.Data.DataColumn
        
        Private columnJigyoSashihikiNofuUp As Global.System.Data.DataColumn
        
        Private columnJigyoSashihikiNofuDown As Global.System.Data.DataColumn
        
        Private columnJigyoRaikiyoteiNofu As Global.System.Data.DataColumn
        
        Private columnJigyoRaikiyoteiNofuKbn As Global.System.Data.DataColumn
        
        Private columnChihohojinNofuGaku As Global.System.Data.DataColumn
        
        Private columnChihohojinChukanNofu As Global.System.Data.DataColumn
        
        Private columnChihohojinShinkokuNofuUp As Global.System.Data.DataColumn
        
        Private columnChihohojinShinkokuNofuDown As Global.System.Data.DataColumn
        
        Private columnChihohojinMikomiNofu As Global.System.Data.DataColumn
        
        Private columnChihohojinSashihikiNofuUp As Global.System.Data.DataColumn
        
        Private columnChihohojinSashihikiNofuDown As Global.System.Data.DataColumn
        
        Private columnChihohojinRaikiyoteiNofu As Global.System.Data.DataColumn
        
        Private columnChihohojinRaikiyoteiNofuKbn As Global.System.Data.DataColumn
        
        Private columnHojinNofuGaku As Global.System.Data.DataColumn
        
        Private columnHojinChukanNofu As Global.System.Data.DataColumn
        
        Private columnHojinShinkokuNofuUp As Global.System.Data.DataColumn
        
        Private columnHojinShinkokuNofuDown As Global.System.Data.DataColumn
        
        Private columnHojinMikomiNofu As Global.System.Data.DataColumn
        
        Private columnHojinSashihikiNofuUp As Global.System.Data.DataColumn
        
        Private columnHojinSashihikiNofuDown As Global.System.Data.DataColumn
        
        Private columnHojinRaikiyoteiNofu As Global.System.Data.DataColumn
        
        Private columnHojinRaikiyoteiNofuKbn As Global.System.Data.DataColumn
        
        Private columnKintoNofuGaku As Global.System.Data.DataColumn
        
        Private columnKintoChukanNofu As Global.System.Data.DataColumn
        
        Private columnKintoShinkokuNofuUp As Global.System.Data.DataColumn
        
        Private columnKintoShinkokuNofuDown As Global.System.Data.DataColumn
        
        Private columnKintoMikomiNofu As Global.System.Data.DataColumn
        
        Private columnKintoSashihikiNofuUp As Global.System.Data.DataColumn
        
        Private columnKintoSashihikiNofuDown As Global.System.Data.DataColumn
        
        Private columnKintoRaikiyoteiNofu As Global.System.Data.DataColumn
        
        Private columnKintoRaikiyoteiNofuKbn As Global.System.Data.DataColumn
        
        Private columnDofuNofuGaku As Global.System.Data.DataColumn
        
        Private columnDofuChukanNofu As Global.System.Data.DataColumn
        
        Private columnDofuShinkokuNofuUp As Global.System.Data.DataColumn
        
        Private columnDofuShinkokuNofuDown As Global.System.Data.DataColumn
        
        Private columnDofuMikomiNofu As Global.System.Data.DataColumn
        
        Private columnDofuSashihikiNofuUp As Global.System.Data.DataColumn
        
        Private columnDofuSashihikiNofuDown As Global.System.Data.DataColumn
        
        Private columnDofuRaikiyoteiNofu As Global.System.Data.DataColumn
        
        Private columnJigyoDofuNofuGaku As Global.System.Data.DataColumn
        
        Private columnJigyoDofuChukanNofu As Global.System.Data.DataColumn
        
        Private columnJigyoDofuShinkokuNofuUp As Global.System.Data.DataColumn
        
        Private columnJigyoDofuShinkokuNofuDown As Global.System.Data.DataColumn
        
        Private columnJigyoDofuMikomiNofu As Global.System.Data.DataColumn
        
        Private columnJigyoDofuSashihikiNofuUp As Global.System.Data.DataColumn
        
        Private columnJigyoDofuSashihikiNofuDown As Global.System.Data.DataColumn
        
        Private columnJigyoDofuRaikiyoteiNofu As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoSashihikiNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoSashihikiNofuUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoSashihikiNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoSashihikiNofuDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoRaikiyoteiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoRaikiyoteiNofu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoRaikiyoteiNofuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoRaikiyoteiNofuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofuNofuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuNofuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofuChukanNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuChukanNofu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofuShinkokuNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuShinkokuNofuUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofuShinkokuNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuShinkokuNofuDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofuMikomiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuMikomiNofu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofuSashihikiNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuSashihikiNofuUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofuSashihikiNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuSashihikiNofuDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofuRaikiyoteiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuRaikiyoteiNofu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoDofuNofuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoDofuNofuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoDofuChukanNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoDofuChukanNofu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoDofuShinkokuNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoDofuShinkokuNofuUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoDofuShinkokuNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoDofuShinkokuNofuDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoDofuMikomiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoDofuMikomiNofu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoDofuSashihikiNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoDofuSashihikiNofuUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoDofuSashihikiNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoDofuSashihikiNofuDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoDofuRaikiyoteiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoDofuRaikiyoteiNofu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsJigyoListMeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsJigyoListMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsJigyoListMeisaiRowChanging As M_HtsJigyoListMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsJigyoListMeisaiRowChanged As M_HtsJigyoListMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsJigyoListMeisaiRowDeleting As M_HtsJigyoListMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsJigyoListMeisaiRowDeleted As M_HtsJigyoListMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsJigyoListMeisaiRow(ByVal row As M_HtsJigyoListMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsJigyoListMeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal MeisaiID As Integer,  _
                    ByVal TodofukenCode As String,  _
                    ByVal TodofukenName As String,  _
                    ByVal JigyoNofuGaku As Decimal,  _
                    ByVal JigyoChukanNofu As Decimal,  _
                    ByVal JigyoShinkokuNofuUp As Decimal,  _
                    ByVal JigyoShinkokuNofuDown As Decimal,  _
                    ByVal JigyoMikomiNofu As Decimal,  _
                    ByVal JigyoSashihikiNofuUp As Decimal,  _
                    ByVal JigyoSashihikiNofuDown As Decimal,  _
                    ByVal JigyoRaikiyoteiNofu As Decimal,  _
                    ByVal JigyoRaikiyoteiNofuKbn As Boolean,  _
                    ByVal ChihohojinNofuGaku As Decimal,  _
                    ByVal ChihohojinChukanNofu As Decimal,  _
                    ByVal ChihohojinShinkokuNofuUp As Decimal,  _
                    ByVal ChihohojinShinkokuNofuDown As Decimal,  _
                    ByVal ChihohojinMikomiNofu As Decimal,  _
                    ByVal ChihohojinSashihikiNofuUp As Decimal,  _
                    ByVal ChihohojinSashihikiNofuDown As Decimal,  _
                    ByVal ChihohojinRaikiyoteiNofu As Decimal,  _
                    ByVal ChihohojinRaikiyoteiNofuKbn As Boolean,  _
                    ByVal HojinNofuGaku As Decimal,  _
                    ByVal HojinChukanNofu As Decimal,  _
                    ByVal HojinShinkokuNofuUp As Decimal,  _
                    ByVal HojinShinkokuNofuDown As Decimal,  _
                    ByVal HojinMikomiNofu As Decimal,  _
                    ByVal HojinSashihikiNofuUp As Decimal,  _
                    ByVal HojinSashihikiNofuDown As Decimal,  _
                    ByVal HojinRaikiyoteiNofu As Decimal,  _
                    ByVal HojinRaikiyoteiNofuKbn As Boolean,  _
                    ByVal KintoNofuGaku As Decimal,  _
                    ByVal KintoChukanNofu As Decimal,  _
                    ByVal KintoShinkokuNofuUp As Decimal,  _
                    ByVal KintoShinkokuNofuDown As Decimal,  _
                    ByVal KintoMikomiNofu As Decimal,  _
                    ByVal KintoSashihikiNofuUp As Decimal,  _
                    ByVal KintoSashihikiNofuDown As Decimal,  _
                    ByVal KintoRaikiyoteiNofu As Decimal,  _
                    ByVal KintoRaikiyoteiNofuKbn As Boolean,  _
                    ByVal DofuNofuGaku As Decimal,  _
                    ByVal DofuChukanNofu As Decimal,  _
                    ByVal DofuShinkokuNofuUp As Decimal,  _
                    ByVal DofuShinkokuNofuDown As Decimal,  _
                    ByVal DofuMikomiNofu As Decimal,  _
                    ByVal DofuSashihikiNofuUp As Decimal,  _
                    ByVal DofuSashihikiNofuDown As Decimal,  _
                    ByVal DofuRaikiyoteiNofu As Decimal,  _
                    ByVal JigyoDofuNofuGaku As Decimal,  _
                    ByVal JigyoDofuChukanNofu As Decimal,  _
                    ByVal JigyoDofuShinkokuNofuUp As Decimal,  _
                    ByVal JigyoDofuShinkokuNofuDown As Decimal,  _
                    ByVal JigyoDofuMikomiNofu As Decimal,  _
                    ByVal JigyoDofuSashihikiNofuUp As Decimal,  _
                    ByVal JigyoDofuSashihikiNofuDown As Decimal,  _
                    ByVal JigyoDofuRaikiyoteiNofu As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsJigyoListMeisaiRow
            Dim rowM_HtsJigyoListMeisaiRow As M_HtsJigyoListMeisaiRow = CType(Me.NewRow,M_HtsJigyoListMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, TodofukenCode, TodofukenName, JigyoNofuGaku, JigyoChukanNofu, JigyoShinkokuNofuUp, JigyoShinkokuNofuDown, JigyoMikomiNofu, JigyoSashihikiNofuUp, JigyoSashihikiNofuDown, JigyoRaikiyoteiNofu, JigyoRaikiyoteiNofuKbn, ChihohojinNofuGaku, ChihohojinChukanNofu, ChihohojinShinkokuNofuUp, ChihohojinShinkokuNofuDown, ChihohojinMikomiNofu, ChihohojinSashihikiNofuUp, ChihohojinSashihikiNofuDown, ChihohojinRaikiyoteiNofu, ChihohojinRaikiyoteiNofuKbn, HojinNofuGaku, HojinChukanNofu, HojinShinkokuNofuUp, HojinShinkokuNofuDown, HojinMikomiNofu, HojinSashihikiNofuUp, HojinSashihikiNofuDown, HojinRaikiyoteiNofu, HojinRaikiyoteiNofuKbn, KintoNofuGaku, KintoChukanNofu, KintoShinkokuNofuUp, KintoShinkokuNofuDown, KintoMikomiNofu, KintoSashihikiNofuUp, KintoSashihikiNofuDown, KintoRaikiyoteiNofu, KintoRaikiyoteiNofuKbn, DofuNofuGaku, DofuChukanNofu, DofuShinkokuNofuUp, DofuShinkokuNofuDown, DofuMikomiNofu, DofuSashihikiNofuUp, DofuSashihikiNofuDown, DofuRaikiyoteiNofu, JigyoDofuNofuGaku, JigyoDofuChukanNofu, JigyoDofuShinkokuNofuUp, JigyoDofuShinkokuNofuDown, JigyoDofuMikomiNofu, JigyoDofuSashihikiNofuUp, JigyoDofuSashihikiNofuDown, JigyoDofuRaikiyoteiNofu, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsJigyoListMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsJigyoListMeisaiRow)
            Return rowM_HtsJigyoListMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsJigyoListMeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsJigyoListMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsJigyoListMeisaiDataTable = CType(MyBase.Clone,M_HtsJigyoListMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsJigyoListMeisaiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnTodofukenCode = MyBase.Columns("TodofukenCode")
            Me.columnTodofukenName = MyBase.Columns("TodofukenName")
            Me.columnJigyoNofuGaku = MyBase.Columns("JigyoNofuGaku")
            Me.columnJigyoChukanNofu = MyBase.Columns("JigyoChukanNofu")
            Me.columnJigyoShinkokuNofuUp = MyBase.Columns("JigyoShinkokuNofuUp")
            Me.columnJigyoShinkokuNofuDown = MyBase.Columns("JigyoShinkokuNofuDown")
            Me.columnJigyoMikomiNofu = MyBase.Columns("JigyoMikomiNofu")
            Me.columnJigyoSashihikiNofuUp = MyBase.Columns("JigyoSashihikiNofuUp")
            Me.columnJigyoSashihikiNofuDown = MyBase.Columns("JigyoSashihikiNofuDown")
            Me.columnJigyoRaikiyoteiNofu = MyBase.Columns("JigyoRaikiyoteiNofu")
            Me.columnJigyoRaikiyoteiNofuKbn = MyBase.Columns("JigyoRaikiyoteiNofuKbn")
            Me.columnChihohojinNofuGaku = MyBase.Columns("ChihohojinNofuGaku")
            Me.columnChihohojinChukanNofu = MyBase.Columns("ChihohojinChukanNofu")
            Me.columnChihohojinShinkokuNofuUp = MyBase.Columns("ChihohojinShinkokuNofuUp")
            Me.columnChihohojinShinkokuNofuDown = MyBase.Columns("ChihohojinShinkokuNofuDown")
            Me.columnChihohojinMikomiNofu = MyBase.Columns("ChihohojinMikomiNofu")
            Me.columnChihohojinSashihikiNofuUp = MyBase.Columns("ChihohojinSashihikiNofuUp")
            Me.columnChihohojinSashihikiNofuDown = MyBase.Columns("ChihohojinSashihikiNofuDown")
            Me.columnChihohojinRaikiyoteiNofu = MyBase.Columns("ChihohojinRaikiyoteiNofu")
            Me.columnChihohojinRaikiyoteiNofuKbn = MyBase.Columns("ChihohojinRaikiyoteiNofuKbn")
            Me.columnHojinNofuGaku = MyBase.Columns("HojinNofuGaku")
            Me.columnHojinChukanNofu = MyBase.Columns("HojinChukanNofu")
            Me.columnHojinShinkokuNofuUp = MyBase.Columns("HojinShinkokuNofuUp")
            Me.columnHojinShinkokuNofuDown = MyBase.Columns("HojinShinkokuNofuDown")
            Me.columnHojinMikomiNofu = MyBase.Columns("HojinMikomiNofu")
            Me.columnHojinSashihikiNofuUp = MyBase.Columns("HojinSashihikiNofuUp")
            Me.columnHojinSashihikiNofuDown = MyBase.Columns("HojinSashihikiNofuDown")
            Me.columnHojinRaikiyoteiNofu = MyBase.Columns("HojinRaikiyoteiNofu")
            Me.columnHojinRaikiyoteiNofuKbn = MyBase.Columns("HojinRaikiyoteiNofuKbn")
            Me.columnKintoNofuGaku = MyBase.Columns("KintoNofuGaku")
            Me.columnKintoChukanNofu = MyBase.Columns("KintoChukanNofu")
            Me.columnKintoShinkokuNofuUp = MyBase.Columns("KintoShinkokuNofuUp")
            Me.columnKintoShinkokuNofuDown = MyBase.Columns("KintoShinkokuNofuDown")
            Me.columnKintoMikomiNofu = MyBase.Columns("KintoMikomiNofu")
            Me.columnKintoSashihikiNofuUp = MyBase.Columns("KintoSashihikiNofuUp")
            Me.columnKintoSashihikiNofuDown = MyBase.Columns("KintoSashihikiNofuDown")
            Me.columnKintoRaikiyoteiNofu = MyBase.Columns("KintoRaikiyoteiNofu")
            Me.columnKintoRaikiyoteiNofuKbn = MyBase.Columns("KintoRaikiyoteiNofuKbn")
            Me.columnDofuNofuGaku = MyBase.Columns("DofuNofuGaku")
            Me.columnDofuChukanNofu = MyBase.Columns("DofuChukanNofu")
            Me.columnDofuShinkokuNofuUp = MyBase.Columns("DofuShinkokuNofuUp")
            Me.columnDofuShinkokuNofuDown = MyBase.Columns("DofuShinkokuNofuDown")
            Me.columnDofuMikomiNofu = MyBase.Columns("DofuMikomiNofu")
            Me.columnDofuSashihikiNofuUp = MyBase.Columns("DofuSashihikiNofuUp")
            Me.columnDofuSashihikiNofuDown = MyBase.Columns("DofuSashihikiNofuDown")
            Me.columnDofuRaikiyoteiNofu = MyBase.Columns("DofuRaikiyoteiNofu")
            Me.columnJigyoDofuNofuGaku = MyBase.Columns("JigyoDofuNofuGaku")
            Me.columnJigyoDofuChukanNofu = MyBase.Columns("JigyoDofuChukanNofu")
            Me.columnJigyoDofuShinkokuNofuUp = MyBase.Columns("JigyoDofuShinkokuNofuUp")
            Me.columnJigyoDofuShinkokuNofuDown = MyBase.Columns("JigyoDofuShinkokuNofuDown")
            Me.columnJigyoDofuMikomiNofu = MyBase.Columns("JigyoDofuMikomiNofu")
            Me.columnJigyoDofuSashihikiNofuUp = MyBase.Columns("JigyoDofuSashihikiNofuUp")
            Me.columnJigyoDofuSashihikiNofuDown = MyBase.Columns("JigyoDofuSashihikiNofuDown")
            Me.columnJigyoDofuRaikiyoteiNofu = MyBase.Columns("JigyoDofuRaikiyoteiNofu")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
