Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data
Imports ReportEngineStandIn

Namespace Pap05.Framework.Report.Engine

    ''' <summary>
    ''' Runs a job: each entry's edit class (found by its class name) fills its forms once per copy, the
    ''' forms are written into one PDF file in the output folder (setting ReportOutputFolder, default
    ''' "output" beside the program), and the preview kinds show that file on screen.
    ''' </summary>
    Public Class ReportController

        Private Const OutputFolderKey As String = "ReportOutputFolder"
        Private Const DefaultOutputFolder As String = "output"

        Private Shared ReadOnly EditClasses As New Dictionary(Of String, Type)(StringComparer.Ordinal)

        ''' <summary>The screen that starts the jobs: it owns the preview, and its name is the entries' FormID.</summary>
        Private ReadOnly _owner As Form

        Public Sub New()
        End Sub

        Public Sub New(ByVal owner As Form)
            _owner = owner
        End Sub

        ''' <summary>Edits the entries for the e-filing data: the forms are written, nothing is shown.</summary>
        Public Sub ReportStart(ByVal userContext As UserContextData, ByVal info As OutputInfoCollection)
            ReportStart(userContext, OutputSyurui.Pdf, PrintSyurui.Etax, False, info, True, False)
        End Sub

        ''' <summary>
        ''' Prints the entries of info. isNew asks for a new job; every start here writes a file of its own.
        ''' </summary>
        Public Sub ReportStart(ByVal userContext As UserContextData, ByVal outputSyurui As OutputSyurui, ByVal printSyurui As PrintSyurui,
                               ByVal isNew As Boolean, ByVal info As OutputInfoCollection,
                               Optional ByVal isEtax As Boolean = False, Optional ByVal isColor As Boolean = False)
            With ReportCommonInfo.Instance
                .OutputSyurui = outputSyurui
                .PrintSyurui = printSyurui
                .Etax = isEtax
                .Color = isColor
            End With

            Dim document As New FormDocument()
            Dim engine As New EngineBase(document)
            Dim items As OutputInfoItem() = info.OutputInfos
            For Each item As OutputInfoItem In items
                item.FormID = If(_owner Is Nothing, String.Empty, _owner.Name)
                For copy As Integer = 1 To item.Count
                    Dim edit As EditBase = CreateEdit(item.ClassName)
                    edit.UserContext = If(item.UserContext, userContext)
                    edit.OutputEdit(engine, item)
                Next
            Next
            If document.PageCount = 0 Then Return

            Dim path As String = OutputPath(userContext, items(0).ClassName)
            Try
                document.SavePdf(path)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is InvalidOperationException
                Throw New Pap05ReportCOReportsException(String.Format("帳票ファイル {0} を書けませんでした。", path), ex)
            End Try

            If _owner IsNot Nothing AndAlso IsPreview(outputSyurui) Then
                Using preview As New frmReportPreview(document, path)
                    preview.ShowDialog(_owner)
                End Using
            End If
        End Sub

        Private Shared Function IsPreview(ByVal outputSyurui As OutputSyurui) As Boolean
            Select Case outputSyurui
                Case OutputSyurui.Preview, OutputSyurui.PreviewOnly, OutputSyurui.PrintPreview, OutputSyurui.F10
                    Return True
                Case Else
                    Return False
            End Select
        End Function

        ''' <summary>The file of a job: output folder, then time, office, client and the first edit class.</summary>
        Private Shared Function OutputPath(ByVal userContext As UserContextData, ByVal className As String) As String
            Dim folder As String = ConfigurationManager.AppSettings(OutputFolderKey)
            If String.IsNullOrEmpty(folder) Then folder = DefaultOutputFolder
            folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, folder)
            Directory.CreateDirectory(folder)
            Dim client As String = If(userContext Is Nothing, String.Empty, String.Format("{0}_{1}", userContext.JimushoID, userContext.Komonsaki.NaibuID))
            Return Path.Combine(folder, String.Format("{0:yyyyMMdd_HHmmss_fff}_{1}_{2}.pdf", Date.Now, client, className))
        End Function

        ''' <summary>Creates the edit class of that name from the loaded assemblies or the program's report assemblies.</summary>
        Private Shared Function CreateEdit(ByVal className As String) As EditBase
            Dim editType As Type = Nothing
            SyncLock EditClasses
                If Not EditClasses.TryGetValue(className, editType) Then
                    editType = FindEditClass(className, AppDomain.CurrentDomain.GetAssemblies())
                    If editType Is Nothing Then
                        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
                        Dim loaded As New HashSet(Of String)(AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) Not a.IsDynamic).Select(Function(a) a.GetName().Name), StringComparer.OrdinalIgnoreCase)
                        Dim files As IEnumerable(Of Assembly) = Directory.GetFiles(folder, "*Report*.dll") _
                            .Where(Function(f) Not loaded.Contains(Path.GetFileNameWithoutExtension(f))) _
                            .Select(Function(f) Assembly.LoadFrom(f))
                        editType = FindEditClass(className, files)
                    End If
                    If editType IsNot Nothing Then EditClasses(className) = editType
                End If
            End SyncLock
            If editType Is Nothing Then
                Throw New Pap05ReportCOReportsException(String.Format("帳票編集クラス {0} が見つかりません。", className), Nothing)
            End If
            Return CType(Activator.CreateInstance(editType), EditBase)
        End Function

        Private Shared Function FindEditClass(ByVal className As String, ByVal assemblies As IEnumerable(Of Assembly)) As Type
            For Each candidate As Assembly In assemblies
                Dim types As Type()
                Try
                    types = candidate.GetTypes()
                Catch ex As ReflectionTypeLoadException
                    types = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
                End Try
                Dim found As Type = types.FirstOrDefault(Function(t) t.Name = className AndAlso Not t.IsAbstract AndAlso GetType(EditBase).IsAssignableFrom(t))
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

    End Class

End Namespace
