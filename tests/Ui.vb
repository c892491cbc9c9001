' Drives the program's forms on the test's own thread, as a user of the phone would.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    ''' <summary>Where the phone programs' stand-in records each start.</summary>
    ReadOnly PhoneLog As String = Path.Combine(Path.GetTempPath(), "landeFen-phone.log")

    ''' <summary>Lets the forms handle their messages until the condition holds or time runs out.</summary>
    Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 10) As Boolean
        Dim deadline As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>A finger on the screen: pressed at one point, moved to another, lifted there.</summary>
    Sub Tap(ByVal target As Control, Optional ByVal x As Integer = 1, Optional ByVal y As Integer = 1, Optional ByVal toY As Integer = -1)
        If toY < 0 Then toY = y
        Raise(target, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
        Raise(target, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, x, toY, 0))
        Raise(target, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, x, toY, 0))
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Private Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Function Shown(Of T As {Form, New})() As T
        Dim form As New T()
        form.Show()
        Return form
    End Function

    Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>The starts of the phone's programs recorded so far.</summary>
    Function Launches() As List(Of String)
        Return If(File.Exists(PhoneLog), File.ReadAllLines(PhoneLog).ToList(), New List(Of String))
    End Function

    ''' <summary>Waits for the action to start a phone program and returns the line it recorded.</summary>
    Function NextLaunch(ByVal action As Action) As String
        Dim before As Integer = Launches().Count
        action()
        PumpUntil(Function() Launches().Count > before)
        Return Launches().Skip(before).FirstOrDefault()
    End Function
End Module

''' <summary>
''' Each test starts with no default instances of the program's forms and with the phone as the
''' scripts lay it out: GSPlayer installed, and the version service that knows no newer version. It
''' closes what it opened and puts the phone back.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private Const GSPlayerKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Apps\GreenSoftware GSPlayer"
    Protected Const NewerVersionService As Integer = 8732
    Private ReadOnly installDir As Object = Microsoft.Win32.Registry.GetValue(GSPlayerKey, "InstallDir", Nothing)
    Private ReadOnly proxy As IWebProxy = WebRequest.DefaultWebProxy

    Protected Sub New()
        Global._landeFen.My.MyProject.Forms.splash = Nothing
        Global._landeFen.My.MyProject.Forms.form1 = Nothing
    End Sub

    Protected Shared Sub SetInstallDir(ByVal folder As String)
        Microsoft.Win32.Registry.SetValue(GSPlayerKey, "InstallDir", folder)
    End Sub

    Protected Shared Sub UseVersionService(ByVal port As Integer)
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.OfType(Of Form)().ToList()
            form.Dispose()
        Next
        Microsoft.Win32.Registry.SetValue(GSPlayerKey, "InstallDir", installDir)
        WebRequest.DefaultWebProxy = proxy
    End Sub
End Class

''' <summary>
''' Answers each modal form (a message box, a dialog) that opens while it lives, and keeps its
''' message.
''' </summary>
Class DialogAnswerer
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answer As Action(Of Form)
    Private ReadOnly answered As New List(Of Form)
    Private WithEvents ticker As New Timer With {.Interval = 50, .Enabled = True}

    Sub New(ByVal answer As Action(Of Form))
        Me.answer = answer
    End Sub

    Sub New(ByVal result As DialogResult)
        Me.New(Sub(form) form.DialogResult = result)
    End Sub

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        For Each form As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal AndAlso Not answered.Contains(f)).ToList()
            answered.Add(form)
            Dim message As FieldInfo = form.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Texts.Add(If(message Is Nothing, form.Text, CStr(message.GetValue(form))))
            answer(form)
        Next
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class
