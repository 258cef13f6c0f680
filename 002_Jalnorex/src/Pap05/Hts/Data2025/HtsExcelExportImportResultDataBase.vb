' Base result data for exporting and importing forms through Excel: it holds the I/O settings, the
' form-to-table map and the electronic return input data, and turns a form ID plus layout version
' into a dataset ID. FindDataSet and Dispose both walk this object's public properties by
' reflection. Each then handles ShinkokushoInputData separately: FindDataSet uses it as a fallback
' search, and Dispose disposes it at the end.
Imports Jalnorex.Pap05.Framework.Data
Imports System.Reflection

Namespace Pap05.Hts.Data2025
Public Class HtsExcelExportImportResultDataBase
    Inherits ResultData
    Implements IDisposable
#Region "入出力設定データ"
    ''' <summary>
    ''' Settings rows that GetTypeDataSetID searches to map a form ID and layout version to a table
    ''' name.
    ''' </summary>
    Public Property ExcelIOSetteiData() As HtsExcelIOSetteiData = New HtsExcelIOSetteiData
#End Region
#Region "入出力設定データ"
    ''' <summary>
    ''' Read by subclasses to decide whether a form's detail rows must be filtered by a key field.
    ''' </summary>
    Public Property ExcelHojinBeppyoMapData() As HtsExcelHojinBeppyoMapData = New HtsExcelHojinBeppyoMapData
#End Region
#Region "電子申告書入力データ"
    ''' <summary>
    ''' Searched by FindDataSet only when none of the properties matches.
    ''' </summary>
    Public Property ShinkokushoInputData() As HtsShinkokushoInputData = New HtsShinkokushoInputData
#End Region
#Region "Public Methods"
#Region "FindDataset"
    ''' <summary>
    ''' Returns the property value whose runtime type declares a public static TypeDataSetId equal
    ''' to the argument, or Nothing if neither pass finds one.
    ''' </summary>
    Public Function FindDataSet(ByVal typeDataSetId As String) As DataSet
        '各データセット識別ＩＤ定数を調べる
        Dim arrPropinfo = Me.GetType().GetProperties()
        Dim fieldInfo As FieldInfo = Nothing
        Dim rowValue As Object = Nothing
        Dim rtnDataSet As DataSet = Nothing
        Dim i As Integer
        For i = 0 To arrPropinfo.Length - 1
            rowValue = (arrPropinfo(i).GetValue(Me, Nothing))
            If rowValue IsNot Nothing Then
                ' Without FlattenHierarchy, only a static field declared on the runtime type
                ' itself is found, not one inherited from a base class.
                fieldInfo = rowValue.GetType().GetField("TypeDataSetId", BindingFlags.Static Or BindingFlags.Public)

                If fieldInfo IsNot Nothing Then
                    ' The argument's String.Equals returns True only for a string with the same
                    ' value, so a field holding a non-string never matches.
                    If typeDataSetId.Equals(fieldInfo.GetValue(rowValue)) Then
                        rtnDataSet = CType(rowValue, DataSet)
                        Exit For
                    End If
                End If
            End If
        Next i
        fieldInfo = Nothing
        rowValue = Nothing
        arrPropinfo = Nothing

        '上で見つからなかったら
        If rtnDataSet Is Nothing AndAlso Me.ShinkokushoInputData IsNot Nothing Then
            rtnDataSet = Me.ShinkokushoInputData.FindDataset(typeDataSetId)
        End If
        Return rtnDataSet
    End Function
#End Region
#End Region
#Region "Public Methods - IDispose"
#Region "Dispose"
    Public Sub Dispose() Implements IDisposable.Dispose
        'コンポーネントプロパティをなめなめ
        Dim arrPropinfo = Me.GetType().GetProperties()
        Dim pinfoValue As Object = Nothing
        Dim i As Integer
        For i = 0 To arrPropinfo.Length - 1
            pinfoValue = (arrPropinfo(i).GetValue(Me, Nothing))
            If pinfoValue IsNot Nothing Then
                ' Only direct subclasses of DataSet pass this test; a plain DataSet or a class
                ' derived one level further is not disposed here.
                If pinfoValue.GetType().BaseType Is GetType(DataSet) Then
                    CType(pinfoValue, DataSet).Dispose()
                End If
            End If
            pinfoValue = Nothing
        Next i
        arrPropinfo = Nothing

        '電子申告書データセット
        If Me.ShinkokushoInputData IsNot Nothing Then
            Me.ShinkokushoInputData.Dispose()
        End If
    End Sub
#End Region
#End Region
#Region "Protected Methods"
    ''' <summary>
    ''' 表IDと様式バージョンからテーブル名を設定
    ''' </summary>
    ''' <param name="beppyoID"></param>
    ''' <param name="yoshikiVersion"></param>
    ''' <returns></returns>
    Protected Function GetTypeDataSetID(ByVal beppyoID As Integer, ByVal yoshikiVersion As String) As String
        Dim tableName As String = Nothing
        ' First throws InvalidOperationException when no settings row matches the pair; when
        ' several match, the first one's table name wins.
        tableName = Me.ExcelIOSetteiData.M_HtsExcelIOSettei.AsEnumerable.Where(Function(f) f.BeppyoID = beppyoID AndAlso f.YoshikiVersion.Equals(yoshikiVersion) AndAlso Not f.IsTableNameNull()).First.TableName
        Return Me.GetTypeDataSetID(tableName)
    End Function

    ''' <summary>
    ''' テーブル名からデータセットテキストID取得
    ''' </summary>
    ''' <param name="tableName"></param>
    ''' <returns></returns>
    Protected Function GetTypeDataSetID(ByVal tableName As String) As String
        ' Drops the two-character prefix and appends "Data", e.g. "M_Sample" becomes "SampleData";
        ' a name shorter than two characters makes Remove throw.
        Return tableName.Remove(0, "M_".Length) & "Data"
    End Function
#End Region
End Class
End Namespace
