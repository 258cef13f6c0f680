' Holds one auto-created data object per form together with a cached table that describes those
' forms, their edit classes and a parent key. FindDataSet, Dispose and ToDataSet do not name
' members; they walk every public property by reflection, so a property added to the class is
' picked up by them, subject to each one's type check. The form table is built on its first read
' and kept in a private field, and the reflection walks also trigger that build. Dispose does not
' clear the properties, so afterwards they still return the same, now disposed, datasets.
Imports System

Namespace Pap05.Hts.Data2025
Public Class HtsWordProcessorInputResultData
    Inherits HtsResultData
    Implements IDisposable

    ''' <summary ID="B060920">
    ''' 申告書作成フォルダ情報(HtsWordProcessorOutputInfoData)をReadableなプロパティとして取得・設定します。
    ''' </summary>
    ''' <value>申告書作成フォルダ情報(HtsWordProcessorOutputInfoData)</value>
    ''' <returns>申告書作成フォルダ情報(HtsWordProcessorOutputInfoData)</returns>
    ''' <remarks>
    ''' </remarks>
    Public Property HtsWordProcessorOutputInfoData As New HtsWordProcessorOutputInfoData

    ''' <summary ID="B060930">
    ''' 申告書作成処理対象画面情報をReadable,Readonlyなプロパティとして取得します。
    ''' </summary>
    ''' <value>申告書作成処理対象画面情報</value>
    ''' <returns>申告書作成処理対象画面情報</returns>
    ''' <remarks>
    ''' </remarks>
    Public ReadOnly Property WordProcessorInputTreeInfo As DataTable
        Get
            ' Lazy creation: the first read builds the table and later reads return the same
            ' cached instance, so row edits made by callers persist for the life of this object.
            If m_WordProcessorInputTreeInfo Is Nothing Then
                m_WordProcessorInputTreeInfo = CreateWordProcessorInputTreeInfoData()
            End If
            Return m_WordProcessorInputTreeInfo
        End Get
    End Property
    ''' <summary>
    ''' Stays Nothing until WordProcessorInputTreeInfo is first read; nothing else assigns it.
    ''' </summary>
    Private m_WordProcessorInputTreeInfo As DataTable = Nothing

    ''' <summary>
    ''' Each form property starts with a New instance, so it is non-null unless a caller assigns
    ''' Nothing, and the reflection walks below then skip it.
    ''' </summary>
    Public Property HtsWB06x05x02Data As New HtsWB06x05x02Data

    Public Property HtsWB06x22Data As New HtsWB06x22Data

    Public Property HtsWB08x02Data As New HtsWB08x02Data

    Public Property HtsWB09x01Data As New HtsWB09x01Data

    Public Property HtsWB09x02Data As New HtsWB09x02Data

    Public Property HtsWB10x06Data As New HtsWB10x06Data

    Public Property HtsWB12x13Data As New HtsWB12x13Data

    Public Property HtsWB13x01Data As New HtsWB13x01Data

    Public Property HtsWB13x02Data As New HtsWB13x02Data

    Public Property HtsWB13x03Data As New HtsWB13x03Data

    Public Property HtsWB13x04Data As New HtsWB13x04Data

    Public Property HtsWB13x05Data As New HtsWB13x05Data

    Public Property HtsWB16x09Data As New HtsWB16x09Data

    Public Property HtsWB17x04Data As New HtsWB17x04Data

    Public Property HtsWC07x03Data As New HtsWC07x03Data

    Public Property HtsWC20x05Data As New HtsWC20x05Data

    Public Property HtsJigyoshoInfoData As New HtsJigyoshoInfoData

    ''' <summary>
    ''' Returns the first property value whose runtime type declares a public static TypeDataSetId
    ''' field equal to the argument, or Nothing when no property matches.
    ''' </summary>
    Public Function FindDataSet(ByVal typeDataSetId As String) As DataSet
        Dim typeDataSetIdFieldInfo As System.Reflection.FieldInfo
        Dim propertiesDataSet As System.Reflection.PropertyInfo()
        Dim tempObj As Object

        propertiesDataSet = Me.GetType.GetProperties()
        typeDataSetIdFieldInfo = Nothing
        tempObj = Nothing

        For i As Integer = 0 To propertiesDataSet.Length - 1
            tempObj = propertiesDataSet(i).GetValue(Me, Nothing)
            If tempObj IsNot Nothing Then

                ' GetField with Public and Static but no FlattenHierarchy finds only a field
                ' declared on the value's own type, not one inherited from a base type.
                typeDataSetIdFieldInfo = tempObj.GetType.GetField("TypeDataSetId", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static)

                If typeDataSetIdFieldInfo IsNot Nothing Then
                    ' String.Equals(Object) is true only for a String with the same characters, so
                    ' a non-string field value never matches; a Nothing argument throws
                    ' NullReferenceException here once any value has the field.
                    If typeDataSetId.Equals(typeDataSetIdFieldInfo.GetValue(tempObj)) Then
                        ' The search order is that of GetProperties, so if two properties share an
                        ' id, whichever comes first there wins.
                        Return tempObj
                    End If
                End If
            End If
        Next

        typeDataSetIdFieldInfo = Nothing
        tempObj = Nothing
        propertiesDataSet = Nothing
    End Function

    ''' <summary ID="J060110">
    ''' リソース領域の解放処理を実装する関数
    ''' </summary>
    ''' <remarks>
    ''' 当クラスのインスタンスに紐づくデータセットのリソースを開放する関数
    ''' </remarks>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim propertiesDataSet As System.Reflection.PropertyInfo()
        Dim tempObj As Object

        propertiesDataSet = Me.GetType.GetProperties()
        tempObj = Nothing

        For i As Integer = 0 To propertiesDataSet.Length - 1
            tempObj = propertiesDataSet(i).GetValue(Me, Nothing)
            If tempObj IsNot Nothing Then
                ' BaseType is compared exactly, so only types deriving directly from DataSet
                ' qualify; a plain DataSet, a deeper subclass and the form DataTable are skipped.
                If tempObj.GetType.BaseType Is GetType(DataSet) Then
                    DirectCast(tempObj, DataSet).Dispose()
                End If
            End If
            ' Reading the WordProcessorInputTreeInfo property during this loop builds its table
            ' even when it was never used before.
            tempObj = Nothing
        Next

        propertiesDataSet = Nothing
    End Sub

    ''' <summary ID="J060120">
    ''' メンバーデータセット全てを結合して返す関数
    ''' </summary>
    ''' <returns>結合データセット</returns>
    ''' <remarks>
    ''' 当クラスのインスタンスに定義されている全てのデータセットを、
    ''' 結合した一つのデータセットを返す関数
    ''' <para>※マスターデータは結合されない。</para>
    ''' </remarks>
    Public Function ToDataSet() As DataSet
        Dim propertiesDataSet As System.Reflection.PropertyInfo()
        Dim tempObj As Object
        Dim retDataSet As DataSet

        propertiesDataSet = Me.GetType.GetProperties()
        tempObj = Nothing
        retDataSet = New DataSet()

        ' An instance with no qualifying properties yields an empty DataSet rather than Nothing.
        For i As Integer = 0 To propertiesDataSet.Length - 1
            tempObj = propertiesDataSet(i).GetValue(Me, Nothing)
            If tempObj IsNot Nothing Then
                If tempObj.GetType.BaseType Is GetType(DataSet) Then
                    ' Each member is copied before merging, so Merge reads a separate snapshot;
                    ' tables with the same name from different members are merged into one table
                    ' of the result.
                    retDataSet.Merge(DirectCast(tempObj, DataSet).Copy())
                End If
            End If
        Next

        Return retDataSet
    End Function

    ''' <summary>
    ''' Defines six string columns, of which only ClassName rejects DBNull.
    ''' </summary>
    Private Function DefineWordProcessorInputTreeInfoEntity() As DataTable
        Dim retTable As DataTable = New DataTable("HtsWordProcessorInputTreeInfo")

        retTable.Columns.Add(New DataColumn("ClassName", GetType(String), Nothing, System.Data.MappingType.Element))
        retTable.Columns("ClassName").AllowDBNull = False
        retTable.Columns("ClassName").Caption = "ツリーページクラス名"
        retTable.Columns.Add(New DataColumn("BeppyoBango", GetType(String), Nothing, System.Data.MappingType.Element))
        retTable.Columns("BeppyoBango").AllowDBNull = True
        retTable.Columns("BeppyoBango").Caption = "別表番号(正式)"
        retTable.Columns.Add(New DataColumn("BeppyoBangoRyaku", GetType(String), Nothing, System.Data.MappingType.Element))
        retTable.Columns("BeppyoBangoRyaku").AllowDBNull = True
        retTable.Columns("BeppyoBangoRyaku").Caption = "別表番号(略称)"
        retTable.Columns.Add(New DataColumn("BeppyoName", GetType(String), Nothing, System.Data.MappingType.Element))
        retTable.Columns("BeppyoName").AllowDBNull = True
        retTable.Columns("BeppyoName").Caption = "別表名"
        retTable.Columns.Add(New DataColumn("EditClassName", GetType(String), Nothing, System.Data.MappingType.Element))
        retTable.Columns("EditClassName").AllowDBNull = True
        retTable.Columns("EditClassName").Caption = "編集クラス名"
        retTable.Columns.Add(New DataColumn("ParentKey", GetType(String), Nothing, System.Data.MappingType.Element))
        retTable.Columns("ParentKey").AllowDBNull = True
        retTable.Columns("ParentKey").Caption = "親ノードキー"
        ' The final True makes this unique constraint the primary key, so adding a second row with
        ' an existing ClassName throws ConstraintException.
        retTable.Constraints.Add(New UniqueConstraint(retTable.TableName + "Key1", New DataColumn() {retTable.Columns("ClassName")}, True))

        Return retTable
    End Function

    Private Function CreateWordProcessorInputTreeInfoData() As DataTable
        Dim retTable As DataTable = DefineWordProcessorInputTreeInfoEntity()
        ' Values follow the column order ClassName, BeppyoBango, BeppyoBangoRyaku, BeppyoName,
        ' EditClassName, ParentKey; for example, this row's ClassName is frmHtsWB06x05x02 and its
        ' EditClassName is HtsWB06x05x02Edit.
        retTable.Rows.Add("frmHtsWB06x05x02", "別表六(五の二)", "別六(五の二)", "分配時調整外国税相当額の控除に関する明細書", "HtsWB06x05x02Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB06x22", "別表六(二十二)", "別六(二十二)", "認定地方公共団体の寄附活用事業に関連する寄附をした場合の法人税額の特別控除に関する明細書", "HtsWB06x22Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB08x02", "別表八(二)", "別八(二)", "外国子会社から受ける配当等の益金不算入等に関する明細書", "HtsWB08x02Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB09x01", "別表九(一)", "別九(一)", "保険会社の契約者配当の損金算入に関する明細書", "HtsWB09x01Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB09x02", "別表九(二)", "別九(二)", "組合事業等による組合等損失額の損金不算入又は組合等損失超過合計額の損金算入に関する明細書", "HtsWB09x02Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB10x06", "別表十(六)", "別十(六)", "収用換地等及び特定事業の用地買収等の場合の所得の特別控除等に関する明細書", "HtsWB10x06Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB12x13", "別表十二(十三)", "別十二(十三)", "農業経営基盤強化準備金の損金算入及び認定計画に定めるところに従い取得した農用地等の圧縮額の損金算入に関する明細書", "HtsWB12x13Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB13x01", "別表十三(一)", "別十三(一)", "国庫補助金等、工事負担金及び賦課金で取得した固定資産等の圧縮額等の損金算入に関する明細書", "HtsWB13x01Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB13x02", "別表十三(二)", "別十三(二)", "保険金等で取得した固定資産等の圧縮額等の損金算入に関する明細書", "HtsWB13x02Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB13x03", "別表十三(三)", "別十三(三)", "交換により取得した資産の圧縮額の損金算入に関する明細書", "HtsWB13x03Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB13x04", "別表十三(四)", "別十三(四)", "収用換地等に伴い取得した資産の圧縮額等の損金算入に関する明細書", "HtsWB13x04Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB13x05", "別表十三(五)", "別十三(五)", "特定の資産の買換えにより取得した資産の圧縮額等の損金算入に関する明細書", "HtsWB13x05Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB16x09", "別表十六(九)", "別十六(九)", "特別償却準備金の損金算入に関する明細書", "HtsWB16x09Edit", "HojinZei")
        retTable.Rows.Add("frmHtsWB17x04", "別表十七(四)", "別十七(四)", "国外関連者に関する明細書", "HtsWB17x04Edit", "HojinZei")
        ' The last two rows use the ParentKey ChihoZei, while the fourteen rows above use
        ' HojinZei, giving 16 rows in total.
        retTable.Rows.Add("frmHtsWC07x03", "第七号の三様式", "第七号の三様式", "特定寄附金を支出した場合の税額控除の計算に関する明細書", "HtsWC07x03Edit", "ChihoZei")
        retTable.Rows.Add("frmHtsWC20x05", "第二十号の五様式", "第二十号の五様式", "特定寄附金を支出した場合の税額控除の計算に関する明細書", "HtsWC20x05Edit", "ChihoZei")

        ' AcceptChanges marks every row Unchanged, so GetChanges on a newly built table returns
        ' nothing and only later edits show as changes.
        retTable.AcceptChanges()

        Return retTable
    End Function

End Class
End Namespace
