Imports System.IO

' Drives the program as a user would: a fresh working folder holding the program's own databases and the
' sample school databases (named by the registry values), and a timer that answers the dialogs the code opens.
Public Module Harness
    Public ReadOnly RepoRoot As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../.."))
    Public ReadOnly Messages As New List(Of String)
    ' The web-service stand-in's site folder (its store is App_Data/alts.db); tests/run.sh sets ALTS_SITE.
    Public ReadOnly AltsSite As String = If(Environment.GetEnvironmentVariable("ALTS_SITE"), "/tmp/alts-site")
    ' Answers for the program's own dialogs (not message boxes), in the order they open.
    Public ReadOnly Answers As New Queue(Of Action(Of Form))
    Public WorkFolder As String
    Private WithEvents tmrAnswer As Timer
    Private frmAnswered As Form
    Private frmWaiting As Form
    Private datWaiting As Date
    ' Dialogs the program opened and closed without disposing: Mono's finalizer of such a form fails when its owner
    ' is finalized too, and ends the run; they are disposed before the next test.
    Private ReadOnly lstDialogs As New List(Of Form)

    ' A new working folder with the built databases and the sample schools; the registry names school1.mdb.
    Public Sub NewWorkFolder()
        WorkFolder = Path.Combine(Path.GetTempPath(), "samstest-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(WorkFolder)
        Dim strBuilt As String = Path.Combine(RepoRoot, "src/bin/Debug/net48")
        For Each strFile As String In Directory.GetFiles(strBuilt, "*.mdb").Concat(Directory.GetFiles(strBuilt, "*.db"))
            File.Copy(strFile, Path.Combine(WorkFolder, Path.GetFileName(strFile)))
        Next
        Dim psi As New ProcessStartInfo("bash", """" & Path.Combine(RepoRoot, "stubs/school/make.sh") & """ """ & WorkFolder & """") With {.UseShellExecute = False}
        Process.Start(psi).WaitForExit()
        Directory.SetCurrentDirectory(WorkFolder)
        ' In the test's app domain (not in the program's), Mono's System.Web takes over the configuration at the first
        ' web-service call and then finds no appSettings: the take-over is made here, before the test, and each test
        ' starts again with the program's own App.config.
        Dim objWebServices As Object = System.Web.Services.Configuration.WebServicesSection.Current
        Dim fiConfigSystem As Reflection.FieldInfo = GetType(System.Configuration.ConfigurationManager).GetField("configSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        fiConfigSystem.SetValue(Nothing, Activator.CreateInstance(GetType(System.Configuration.ConfigurationManager).Assembly.GetType("System.Configuration.ClientConfigurationSystem"), True))
        For Each frmDialog As Form In lstDialogs
            If Not frmDialog.IsDisposed Then frmDialog.Dispose()
        Next
        lstDialogs.Clear()
        Messages.Clear()
        Answers.Clear()
        ' A timer ticks on the thread that made it, so each test makes its own.
        If tmrAnswer IsNot Nothing Then tmrAnswer.Dispose()
        tmrAnswer = New Timer With {.Interval = 200}
        tmrAnswer.Start()
    End Sub

    ' The last message box text seen, or "".
    Public Function LastMessage() As String
        Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
    End Function

    Private Sub tmrAnswer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrAnswer.Tick
        ' Mono shows a file dialog again through the same form, so an answered form counts as new once it has closed.
        If frmAnswered IsNot Nothing AndAlso Not frmAnswered.Visible Then frmAnswered = Nothing
        Dim frmTop As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If frmTop Is Nothing Then Exit Sub
        If Not lstDialogs.Contains(frmTop) Then lstDialogs.Add(frmTop)
        If frmTop.GetType().Name = "MessageBoxForm" Then
            Dim fiText = frmTop.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Messages.Add(CStr(fiText.GetValue(frmTop)))
            Dim btnAnswer As Button = frmTop.Controls.OfType(Of Button)().OrderBy(Function(b) If(b.DialogResult = DialogResult.OK Or b.DialogResult = DialogResult.Yes, 0, 1)).First()
            btnAnswer.PerformClick()
        ElseIf Answers.Count > 0 AndAlso frmTop IsNot frmAnswered Then
            frmAnswered = frmTop
            ' Posted, so that a dialog the answer opens is answered too (a timer does not tick inside its own Tick).
            frmTop.BeginInvoke(Answers.Dequeue(), frmTop)
        ElseIf frmTop IsNot frmWaiting Then
            frmWaiting = frmTop
            datWaiting = Now
        ElseIf Now.Subtract(datWaiting).TotalSeconds > 20 Then
            ' A dialog that nothing answers is closed, so that the test fails instead of hanging.
            Messages.Add("Unanswered " & frmTop.GetType().Name)
            frmWaiting = Nothing
            frmTop.Close()
        End If
    End Sub
End Module
