' Converts an HTS DataSet forward by one yearly version, with each subclass handling one year. A
' subclass supplies its source and target versions and three table steps. Convert runs those steps
' when the subclass's source version matches the version passed in, then hands the result or the
' original to Convert2. The shared helpers add, remove and retype columns, compare dotted revision
' strings and look up the "Hts" version history. CreateInstance maps a source year to the subclass
' that converts to the following year.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic

''' <summary>
''' <para>作成日  : 2008/04/01</para>
''' <para>備考    : バージョン毎の変換をこのクラスを継承することにより実装する</para>
''' </summary>
<ClassVersionAttribute("11.4.0")> _
Public MustInherit Class HtsConvertBase

    ''' <summary>変換元のバージョン番号</summary>
    Friend MustOverride ReadOnly Property CurrentVersion() As Integer

    ''' <summary>変換先のバージョン番号</summary>
    Friend MustOverride ReadOnly Property NextVersion() As Integer

    ''' <summary>
    ''' Runs first in Convert and is the only step given originalData, so anything AddTables and
    ''' RemoveTables later work on in convertedData has to be placed there by this step.
    ''' </summary>
    Protected MustOverride Sub ConvertTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal originalData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)

    Protected MustOverride Sub AddTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)

    Protected MustOverride Sub RemoveTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)

    ''' <summary>指定された文字列内の現在のバージョンを次のバージョンに置換する</summary>
    Protected Function ReplaceVersion(ByVal str As String) As String
        ' Replaces every occurrence of the source digits, not just a suffix: with CurrentVersion
        ' 2023 and NextVersion 2024, "T_Hts2023" becomes "T_Hts2024".
        Return str.Replace(CurrentVersion.ToString, NextVersion.ToString)
    End Function

    ''' <summary>指定されたテーブルにカラムを追加する</summary>
    Protected Sub AddColumns(ByVal table As DataTable, ByVal columnList As AddedColumnCollection)
        Dim column As DataColumn
        ' Hashtable keys do not enumerate in insertion order, so the new columns may be appended
        ' in any order.
        For Each columnName As String In columnList.Keys
            ' A Boolean default gives a Boolean-typed column; any other value gives a column of
            ' DataColumn's default type, with the value set as its DefaultValue.
            If TypeOf columnList(columnName) Is Boolean Then
                column = New DataColumn(columnName, GetType(System.Boolean))
            Else
                column = New DataColumn(columnName)
            End If
            column.DefaultValue = columnList(columnName)
            table.Columns.Add(column)
        Next
    End Sub

    ''' <summary>指定されたテーブルからカラムを削除する</summary>
    Protected Sub RemoveColumns(ByVal table As DataTable, ByVal columnList As RemovedColumnCollection)
        For Each columnName As String In columnList
            ' Columns.Remove throws for a name the table does not have, so the list must hold only
            ' existing columns.
            table.Columns.Remove(columnName)
        Next
    End Sub

    ''' <summary>指定されたテーブルのカラムデータ型を変更する</summary>
    Protected Sub ChangeColumnDataType(ByVal table As DataTable, ByVal columnList As ChangeColumnDataTypeCollection)
        For Each columnName As String In columnList.Keys
            With table.Columns
                ' The column is dropped and recreated rather than retyped in place, so the new
                ' column starts without the old values and sits at the end of the column list.
                .Remove(columnName)
                .Add(New DataColumn(columnName))
                ' The type is set while the new column is still empty.
                .Item(columnName).DataType = columnList(columnName)
            End With
        Next
    End Sub

    ''' <summary>指定された列に値を設定します。</summary>
    ''' <para>作成日  : 2008/04/02</para>
    Protected Sub SetValue(ByVal row As DataRow, ByVal columnName As String, ByVal value As Object)
        row(columnName) = value
    End Sub

    ''' <remarks>デフォルトでは何もしません</remarks>
    Protected Overridable Function Convert2(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal convertKbn As Boolean, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction, ByVal oldVerUpdateFlg As Boolean) As DataSet
        ' Returns a copy, so the caller gets a DataSet separate from the one passed in.
        Return originalData.Copy()
    End Function

    ''' <summary>Revision2つを比較する</summary>
    ''' <param name="revisionA">Revision（比較対象）</param>
    ''' <param name="revisionB">Revision（比較対象）</param>
    ''' <returns>1:A>B, 0:A=B, -1:A<B</returns>
    Protected Function CompareRevision(ByVal revisionA As String, ByVal revisionB As String) As Integer

        ' Splits on dots and compares segment by segment as integers, so "3.10" vs "3.6" gives 1
        ' (10 > 6), not the text order.
        Dim rA As String() = revisionA.Split(CChar("."))
        Dim rB As String() = revisionB.Split(CChar("."))

        Dim result As Integer = 0
        For i As Integer = 0 To rA.Length - 1
            ' B ran out of segments while all earlier ones were equal, so A is greater: "3.6.1" vs
            ' "3.6" stops at i = 2 with 1.
            If rB.Length <= i Then
                result = 1
                Exit For
            End If

            Dim a As Integer = NInt(rA(i))
            Dim b As Integer = NInt(rB(i))
            If a > b Then
                result = 1
            ElseIf a < b Then
                result = -1
            Else
                result = 0
            End If
            ' The first unequal segment decides the result.
            If result <> 0 Then
                Exit For
            End If
        Next

        ' Equal prefix with B longer means A is smaller: "3.6" vs "3.6.1" gives -1.
        If result = 0 Then
            If rA.Length < rB.Length Then
                result = -1
            End If
        End If

        Return result
    End Function

    ''' <summary>指定されたRevision以降が適用されているか？</summary>
    Protected Function IsRevisionCheck(ByVal userContext As UserContextData, ByVal revision As String) As Boolean
        Dim result As Boolean = False

        ' HTS更新履歴の確認：該当バージョン以降の更新が終わっていればコンバート不要
        With New FwkVersionControlLogic()
            ' Walks the history newest index first and returns True as soon as an entry for
            ' NextVersion has a revision equal to or above the given one. An empty history gives
            ' False.
            With .GetSubSystemVersionHistory(userContext, "Hts")
                For i As Integer = .Count - 1 To 0 Step -1
                    If .Item(i).DataVersion = NextVersion Then
                        'Revisionの比較
                        If 0 <= CompareRevision(.Item(i).Revision, revision) Then
                            result = True
                            Exit For
                        End If
                    End If
                Next
            End With
        End With

        Return result
    End Function

    ''' <summary>
    ''' Maps column name to default value for AddColumns.
    ''' </summary>
    Protected NotInheritable Class AddedColumnCollection : Inherits Hashtable
        Friend Default Property Item(ByVal columnName As String) As Object
            Get
                Return MyBase.Item(columnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(columnName) = value
            End Set
        End Property
        Private Overloads Function Add(ByVal key As Object, ByVal value As Object) As Integer
        End Function
        ''' <summary>
        ''' Hashtable.Add throws on a duplicate key, so each column name can be listed once.
        ''' </summary>
        Friend Overloads Function Add(ByVal columnName As String, ByVal defaultValue As Object) As Integer
            MyBase.Add(columnName, defaultValue)
        End Function
    End Class
    ''' <summary>
    ''' A plain list of column names for RemoveColumns.
    ''' </summary>
    Protected NotInheritable Class RemovedColumnCollection : Inherits Specialized.StringCollection
    End Class    'RemovedColumnCollection
    ''' <summary>
    ''' Maps column name to the target Type for ChangeColumnDataType. Item casts the stored value
    ''' back to Type.
    ''' </summary>
    Protected NotInheritable Class ChangeColumnDataTypeCollection : Inherits Hashtable
        Friend Default Property Item(ByVal columnName As String) As Type
            Get
                Return CType(MyBase.Item(columnName), Type)
            End Get
            Set(ByVal value As Type)
                MyBase.Item(columnName) = value
            End Set
        End Property
        Private Overloads Function Add(ByVal key As Object, ByVal value As Type) As Integer
        End Function
        Friend Overloads Function Add(ByVal columnName As String, ByVal dataType As Type) As Integer
            MyBase.Add(columnName, dataType)
        End Function
    End Class    'ChangeColumnDataTypeCollection

    ''' <summary>
    ''' HTSコンバートインスタンスの作成
    ''' </summary>
    Friend Shared Function CreateInstance(ByVal version As Integer) As HtsConvertBase
        ' The key is the source year, and the class returned converts to the next year: 2023
        ' returns HtsConvert2024Logic.
        Select Case version
            Case 2006     'H19.01.01
                Return New HtsConvert2007Logic
            Case 2007     'H20.1.1
                Return New HtsConvert2008Logic
            Case 2008     'H21.1.1
                Return New HtsConvert2009Logic
            Case 2009     'H22.1.1
                Return New HtsConvert2010Logic
            Case 2010     'H23.1.1
                Return New HtsConvert2011Logic
            Case 2011     'H24.1.1
                Return New HtsConvert2012Logic
            Case 2012     'H25.1.1
                Return New HtsConvert2013Logic
            Case 2013     'H26.1.1
                Return New HtsConvert2014Logic
            Case 2014     'H27.1.1 
                Return New HtsConvert2015Logic
            Case 2015     'H28.1.1
                Return New HtsConvert2016Logic
            Case 2016     'H29.1.1
                Return New HtsConvert2017Logic
            Case 2017    'H30.1.1
                Return New HtsConvert2018Logic
            Case 2018    'H31.1.1
                Return New HtsConvert2019Logic
            Case 2019    'H32.1.1
                Return New HtsConvert2020Logic
            Case 2020    'H33.1.1
                Return New HtsConvert2021Logic
            Case 2021    'R3.1.1
                Return New HtsConvert2022Logic
            Case 2022   'R4,1,1
                Return New HtsConvert2023Logic
            Case 2023   'R5.1.1
                Return New HtsConvert2024Logic
            Case 2024   'R6.1.1
                Return New HtsConvert2025Logic

            ' Years outside 2006–2024 throw, which stops the controller's loop.
            Case Else
                Throw New Pap05ArgumentException("コンバート先バージョンの指定が不正です")
        End Select
    End Function

    ''' <summary>
    ''' HTSのコンバート処理実行
    ''' </summary>
    Friend Overloads Function Convert(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal convertKbn As Boolean, _
                                       ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction, _
                                       ByVal currentVersion As Integer) As DataSet

        ' Starts empty; only the table steps fill it.
        Dim convertedData As New DataSet()

        '際コンバートフラグ　初期値=True
        Dim dataConvertFlg As Boolean = True
        ' Me.CurrentVersion is the subclass property and currentVersion is the parameter. The
        ' table steps run only when they match, which also turns dataConvertFlg off.
        If Me.CurrentVersion = currentVersion Then
            '際コンバート　テーブルデータ有り
            Me.ConvertTables(userContext, convertKbn, convertedData, originalData, connection, transaction)
            Me.AddTables(userContext, convertKbn, convertedData, connection, transaction)
            Me.RemoveTables(userContext, convertKbn, convertedData, connection, transaction)
            '際コンバートフラグをオフにする
            dataConvertFlg = False
        End If

        ' For 2007, Convert2 gets convertedData. For 2008 and later, it gets originalData if the
        ' table steps were skipped and convertedData if they ran. Any other year skips Convert2
        ' and returns convertedData as the table steps left it.
        Select Case currentVersion
            Case 2007    'Rev3.6以降コンバート用
                ' dataConvertFlg goes in as oldVerUpdateFlg, so Convert2 can tell whether the
                ' table steps ran.
                convertedData = Me.Convert2(userContext, convertedData, convertKbn, connection, transaction, dataConvertFlg)
            Case Is >= 2008           'H20追加分以降全てコンバート用
                If dataConvertFlg Then
                    'テーブルカラム不要：初期データ（更新はしない）
                    convertedData = Me.Convert2(userContext, originalData, convertKbn, connection, transaction, dataConvertFlg)
                Else
                    '初期コンバート後　テーブルカラム必要：
                    convertedData = Me.Convert2(userContext, convertedData, convertKbn, connection, transaction, dataConvertFlg)
                End If
        End Select

        Return convertedData
    End Function

End Class
