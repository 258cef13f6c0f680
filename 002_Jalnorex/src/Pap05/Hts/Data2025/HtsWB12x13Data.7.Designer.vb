Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB12x13Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB12x13DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB12x13Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnPageNumber = New Global.System.Data.DataColumn("PageNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageNumber)
            Me.columnNo01 = New Global.System.Data.DataColumn("No01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01)
            Me.columnNo02 = New Global.System.Data.DataColumn("No02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo02)
            Me.columnNo03 = New Global.System.Data.DataColumn("No03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo03)
            Me.columnNo04 = New Global.System.Data.DataColumn("No04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo04)
            Me.columnNo05 = New Global.System.Data.DataColumn("No05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo05)
            Me.columnNo06 = New Global.System.Data.DataColumn("No06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo06)
            Me.columnNo07 = New Global.System.Data.DataColumn("No07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo07)
            Me.columnNo08 = New Global.System.Data.DataColumn("No08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo08)
            Me.columnNo09 = New Global.System.Data.DataColumn("No09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo09)
            Me.columnNo10 = New Global.System.Data.DataColumn("No10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo10)
            Me.columnNo11 = New Global.System.Data.DataColumn("No11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo11)
            Me.columnNo12 = New Global.System.Data.DataColumn("No12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo12)
            Me.columnNo13 = New Global.System.Data.DataColumn("No13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo13)
            Me.columnNo14 = New Global.System.Data.DataColumn("No14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo14)
            Me.columnNo15 = New Global.System.Data.DataColumn("No15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo15)
            Me.columnNo16 = New Global.System.Data.DataColumn("No16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo16)
            Me.columnNo17 = New Global.System.Data.DataColumn("No17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo17)
            Me.columnNo18 = New Global.System.Data.DataColumn("No18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo18)
            Me.columnNo19 = New Global.System.Data.DataColumn("No19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo19)
            Me.columnNo20 = New Global.System.Data.DataColumn("No20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo20)
            Me.columnNo21 = New Global.System.Data.DataColumn("No21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo21)
            Me.columnM1_From = New Global.System.Data.DataColumn("M1_From", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_From)
            Me.columnM1_To = New Global.System.Data.DataColumn("M1_To", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_To)
            Me.columnM1_No22 = New Global.System.Data.DataColumn("M1_No22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_No22)
            Me.columnM1_No23 = New Global.System.Data.DataColumn("M1_No23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_No23)
            Me.columnM1_No24 = New Global.System.Data.DataColumn("M1_No24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_No24)
            Me.columnM1_No25 = New Global.System.Data.DataColumn("M1_No25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_No25)
            Me.columnM1_No26 = New Global.System.Data.DataColumn("M1_No26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_No26)
            Me.columnM2_From = New Global.System.Data.DataColumn("M2_From", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_From)
            Me.columnM2_To = New Global.System.Data.DataColumn("M2_To", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_To)
            Me.columnM2_No22 = New Global.System.Data.DataColumn("M2_No22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_No22)
            Me.columnM2_No23 = New Global.System.Data.DataColumn("M2_No23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_No23)
            Me.columnM2_No24 = New Global.System.Data.DataColumn("M2_No24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_No24)
            Me.columnM2_No25 = New Global.System.Data.DataColumn("M2_No25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_No25)
            Me.columnM2_No26 = New Global.System.Data.DataColumn("M2_No26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_No26)
            Me.columnM2_No27 = New Global.System.Data.DataColumn("M2_No27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_No27)
            Me.columnM3_From = New Global.System.Data.DataColumn("M3_From", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_From)
            Me.columnM3_To = New Global.System.Data.DataColumn("M3_To", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_To)
            Me.columnM3_No22 = New Global.System.Data.DataColumn("M3_No22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_No22)
            Me.columnM3_No23 = New Global.System.Data.DataColumn("M3_No23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_No23)
            Me.columnM3_No24 = New Global.System.Data.DataColumn("M3_No24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_No24)
            Me.columnM3_No25 = New Global.System.Data.DataColumn("M3_No25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_No25)
            Me.columnM3_No26 = New Global.System.Data.DataColumn("M3_No26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_No26)
            Me.columnM3_No27 = New Global.System.Data.DataColumn("M3_No27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_No27)
            Me.columnM4_From = New Global.System.Data.DataColumn("M4_From", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM4_From)
            Me.columnM4_To = New Global.System.Data.DataColumn("M4_To", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM4_To)
            Me.columnM4_No22 = New Global.System.Data.DataColumn("M4_No22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM4_No22)
            Me.columnM4_No23 = New Global.System.Data.DataColumn("M4_No23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM4_No23)
            Me.columnM4_No24 = New Global.System.Data.DataColumn("M4_No24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM4_No24)
            Me.columnM4_No25 = New Global.System.Data.DataColumn("M4_No25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM4_No25)
            Me.columnM4_No26 = New Global.System.Data.DataColumn("M4_No26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM4_No26)
            Me.columnM4_No27 = New Global.System.Data.DataColumn("M4_No27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM4_No27)
            Me.columnM5_From = New Global.System.Data.DataColumn("M5_From", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM5_From)
            Me.columnM5_To = New Global.System.Data.DataColumn("M5_To", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM5_To)
            Me.columnM5_No22 = New Global.System.Data.DataColumn("M5_No22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM5_No22)
            Me.columnM5_No23 = New Global.System.Data.DataColumn("M5_No23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM5_No23)
            Me.columnM5_No24 = New Global.System.Data.DataColumn("M5_No24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM5_No24)
            Me.columnM5_No25 = New Global.System.Data.DataColumn("M5_No25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM5_No25)
            Me.columnM5_No26 = New Global.System.Data.DataColumn("M5_No26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM5_No26)
            Me.columnM5_No27 = New Global.System.Data.DataColumn("M5_No27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM5_No27)
            Me.columnM6_From = New Global.System.Data.DataColumn("M6_From", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM6_From)
            Me.columnM6_To = New Global.System.Data.DataColumn("M6_To", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM6_To)
            Me.columnM6_No22 = New Global.System.Data.DataColumn("M6_No22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM6_No22)
            Me.columnM6_No23 = New Global.System.Data.DataColumn("M6_No23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM6_No23)
            Me.columnM6_No24 = New Global.System.Data.DataColumn("M6_No24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM6_No24)
            Me.columnM6_No25 = New Global.System.Data.DataColumn("M6_No25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM6_No25)
            Me.columnM6_No26 = New Global.System.Data.DataColumn("M6_No26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM6_No26)
            Me.columnM6_No27 = New Global.System.Data.DataColumn("M6_No27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM6_No27)
            Me.columnToki_No22 = New Global.System.Data.DataColumn("Toki_No22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToki_No22)
            Me.columnToki_No27 = New Global.System.Data.DataColumn("Toki_No27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToki_No27)
            Me.columnKei_No22 = New Global.System.Data.DataColumn("Kei_No22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No22)
            Me.columnKei_No23 = New Global.System.Data.DataColumn("Kei_No23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No23)
            Me.columnKei_No24 = New Global.System.Data.DataColumn("Kei_No24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No24)
            Me.columnKei_No25 = New Global.System.Data.DataColumn("Kei_No25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No25)
            Me.columnKei_No26 = New Global.System.Data.DataColumn("Kei_No26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No26)
            Me.columnKei_No27 = New Global.System.Data.DataColumn("Kei_No27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No27)
            Me.columnM11_No28 = New Global.System.Data.DataColumn("M11_No28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM11_No28)
            Me.columnM11_No29 = New Global.System.Data.DataColumn("M11_No29", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM11_No29)
            Me.columnM11_No30 = New Global.System.Data.DataColumn("M11_No30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM11_No30)
            Me.columnM11_No31 = New Global.System.Data.DataColumn("M11_No31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM11_No31)
            Me.columnM11_No32 = New Global.System.Data.DataColumn("M11_No32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM11_No32)
            Me.columnM11_No33 = New Global.System.Data.DataColumn("M11_No33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM11_No33)
            Me.columnM11_No39 = New Global.System.Data.DataColumn("M11_No39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM11_No39)
            Me.columnM11_No41 = New Global.System.Data.DataColumn("M11_No41", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM11_No41)
            Me.columnM11_No42 = New Global.System.Data.DataColumn("M11_No42", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM11_No42)
            Me.columnM22_No28 = New Global.System.Data.DataColumn("M22_No28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM22_No28)
            Me.columnM22_No29 = New Global.System.Data.DataColumn("M22_No29", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM22_No29)
            Me.columnM22_No30 = New Global.System.Data.DataColumn("M22_No30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM22_No30)
            Me.columnM22_No31 = New Global.System.Data.DataColumn("M22_No31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM22_No31)
            Me.columnM22_No32 = New Global.System.Data.DataColumn("M22_No32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM22_No32)
            Me.columnM22_No33 = New Global.System.Data.DataColumn("M22_No33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM22_No33)
            Me.columnM22_No39 = New Global.System.Data.DataColumn("M22_No39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM22_No39)
            Me.columnM22_No41 = New Global.System.Data.DataColumn("M22_No41", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM22_No41)
            Me.columnM22_No42 = New Global.System.Data.DataColumn("M22_No42", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM22_No42)
            Me.columnM33_No28 = New Global.System.Data.DataColumn("M33_No28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM33_No28)
            Me.columnM33_No29 = New Global.System.Data.DataColumn("M33_No29", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM33_No29)
            Me.columnM33_No30 = New Global.System.Data.DataColumn("M33_No30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM33_No30)
            Me.columnM33_No31 = New Global.System.Data.DataColumn("M33_No31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM33_No31)
            Me.columnM33_No32 = New Global.System.Data.DataColumn("M33_No32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM33_No32)
            Me.columnM33_No33 = New Global.System.Data.DataColumn("M33_No33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM33_No33)
            Me.columnM33_No39 = New Global.System.Data.DataColumn("M33_No39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM33_No39)
            Me.columnM33_No41 = New Global.System.Data.DataColumn("M33_No41", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM33_No41)
            Me.columnM33_No42 = New Global.System.Data.DataColumn("M33_No42", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM33_No42)
            Me.columnKei_No30 = New Global.System.Data.DataColumn("Kei_No30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No30)
            Me.columnKei_No31 = New Global.System.Data.DataColumn("Kei_No31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No31)
            Me.columnKei_No32 = New Global.System.Data.DataColumn("Kei_No32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No32)
            Me.columnKei_No33 = New Global.System.Data.DataColumn("Kei_No33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No33)
            Me.columnKei_No34 = New Global.System.Data.DataColumn("Kei_No34", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No34)
            Me.columnKei_No35 = New Global.System.Data.DataColumn("Kei_No35", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No35)
            Me.columnKei_No36 = New Global.System.Data.DataColumn("Kei_No36", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No36)
            Me.columnKei_No37 = New Global.System.Data.DataColumn("Kei_No37", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No37)
            Me.columnKei_No38 = New Global.System.Data.DataColumn("Kei_No38", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No38)
            Me.columnKei_No39 = New Global.System.Data.DataColumn("Kei_No39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No39)
            Me.columnKei_No40 = New Global.System.Data.DataColumn("Kei_No40", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No40)
            Me.columnKei_No42 = New Global.System.Data.DataColumn("Kei_No42", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKei_No42)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnPageNumber}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnPageNumber.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsWB12x13Row() As M_HtsWB12x13Row
            Return CType(Me.NewRow,M_HtsWB12x13Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsWB12x13Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsWB12x13Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsWB12x13RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB12x13RowChanged(Me, New M_HtsWB12x13RowChangeEvent(CType(e.Row,M_HtsWB12x13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsWB12x13RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB12x13RowChanging(Me, New M_HtsWB12x13RowChangeEvent(CType(e.Row,M_HtsWB12x13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsWB12x13RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB12x13RowDeleted(Me, New M_HtsWB12x13RowChangeEvent(CType(e.Row,M_HtsWB12x13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsWB12x13RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB12x13RowDeleting(Me, New M_HtsWB12x13RowChangeEvent(CType(e.Row,M_HtsWB12x13Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsWB12x13Row(ByVal row As M_HtsWB12x13Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsWB12x13Data = New HtsWB12x13Data()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsWB12x13DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsWB12x13Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsWB12x13 As M_HtsWB12x13DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsWB12x13 = CType(Me.Table,M_HtsWB12x13DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
