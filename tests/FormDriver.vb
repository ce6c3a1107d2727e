' Runs the real main form, as Main creates it, in a folder of its own (Settings.xml is read from
' the working directory), and answers each window that the form opens: message boxes are
' recorded as "title: text" and closed, or answered with Reply; dialogs get DialogSteps, one a tick.
Public Class FormDriver
    Implements IDisposable

    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly DialogSteps As New Queue(Of Action(Of Form))
    Public Reply As String = ""
    Public Form As frmAreaCodeWorld
    Private ReadOnly Handled As New List(Of Form)
    Private Busy As Boolean
    Private IdleTicks As Integer
    Private WithEvents Watcher As New Timer With {.Interval = 50}

    ' Under Mono the first proxy puts System.Web's configuration in place, and in xunit's AppDomain
    ' that one can't see the tests' App.config: make one now and put the client configuration back,
    ' so that the proxy reads the fake service's URL.
    Shared Sub New()
        Dim ConfigSystem As Reflection.FieldInfo = GetType(Configuration.ConfigurationManager).GetField("configSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Dim Client As Object = ConfigSystem.GetValue(Nothing)
        Dim Proxy As Object = New AreaCodeWorldWebService.AreaCodeWorldWebService
        ConfigSystem.SetValue(Nothing, Client)
    End Sub

    ' LicenseKey Nothing leaves Settings.xml out.
    Public Sub New(ByVal LicenseKey As String)
        IO.Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        If LicenseKey IsNot Nothing Then
            IO.File.WriteAllText("Settings.xml", "<NewDataSet><Settings><LICENSEKEY>" & LicenseKey & "</LICENSEKEY></Settings></NewDataSet>")
        End If
        Watcher.Start()
    End Sub

    Public Function Start() As frmAreaCodeWorld
        Form = New frmAreaCodeWorld
        Form.Show()
        Return Form
    End Function

    ' Calls one of the form's private event handlers, as its control would.
    Public Sub Raise(ByVal Handler As String, ByVal e As EventArgs)
        GetType(frmAreaCodeWorld).GetMethod(Handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form, New Object() {Form, e})
    End Sub

    Public Sub ClickToolBar(ByVal Button As ToolBarButton)
        Raise("ToolBar1_ButtonClick", New ToolBarButtonClickEventArgs(Button))
    End Sub

    Public Function SavedKey() As String
        Using Settings As New DataSet
            Settings.ReadXml(IO.Path.Combine(Folder, "Settings.xml"))
            Return Settings.Tables(0).Rows(0)("LICENSEKEY").ToString()
        End Using
    End Function

    Private Sub Watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watcher.Tick
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Open Is Form OrElse Handled.Contains(Open) Then Continue For
            If Open.GetType().Name = "MessageBoxForm" Then
                Handled.Add(Open)
                Messages.Add(Open.Text & ": " & CStr(Open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Open)))
                Dim Answer As Button = Open.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = Reply)
                If Answer Is Nothing Then Open.Close() Else Answer.PerformClick()
                Exit Sub
            End If
        Next
        Dim Dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f IsNot Form AndAlso Not Handled.Contains(f))
        If Dialog Is Nothing OrElse Busy Then Exit Sub
        If DialogSteps.Count > 0 Then
            Dim NextStep As Action(Of Form) = DialogSteps.Dequeue()
            Busy = True
            Dialog.BeginInvoke(New Action(Sub()
                                              NextStep(Dialog)
                                              Busy = False
                                          End Sub))
            IdleTicks = 0
        Else
            IdleTicks += 1
            If IdleTicks > 20 Then
                ' The steps are done and the dialog is still open.
                Handled.Add(Dialog)
                Messages.Add("left open: " & Dialog.Text)
                Dialog.Close()
            End If
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Watcher.Dispose()
        If Form IsNot Nothing Then Form.Dispose()
        IO.Directory.Delete(Folder, True)
    End Sub

End Class
