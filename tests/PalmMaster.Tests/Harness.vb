Imports Palm_Master

''' <summary>
''' Starts the SQL Server stand-in for the whole run on a fresh database made from src/Palm1.sql,
''' and gives the tests a message pump and answers for the program's modal dialogs.
''' </summary>
<SetUpFixture>
Public Class Harness
    Private Shared server As Process
    Public Shared Messages As New List(Of String)
    Private Shared answers As New Queue(Of Action(Of Form))
    Private Shared WithEvents modalTimer As Timer

    <OneTimeSetUp>
    Public Sub StartServer()
        Dim root = IO.Path.GetFullPath(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", ".."))
        Dim db = IO.Path.Combine(IO.Path.GetTempPath(), "palm1-tests-" & Process.GetCurrentProcess().Id & ".db")
        IO.File.Delete(db)
        Dim dll = IO.Directory.GetFiles(IO.Path.Combine(root, "stubs", "SqlServer", "bin"), "SqlServer.dll", IO.SearchOption.AllDirectories).OrderByDescending(Function(p) IO.File.GetLastWriteTime(p)).First()
        Dim info As New ProcessStartInfo("dotnet", """" & dll & """ --port 14333 --db """ & db & """ --schema """ & IO.Path.Combine(root, "src", "Palm1.sql") & """")
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        server = Process.Start(info)
        Dim line = server.StandardOutput.ReadLine()
        Do While line IsNot Nothing AndAlso Not line.Contains("listening")
            line = server.StandardOutput.ReadLine()
        Loop
        Assert.That(line, [Is].Not.Null, "the SQL Server stand-in did not start")
    End Sub

    <OneTimeTearDown>
    Public Sub StopServer()
        If server IsNot Nothing AndAlso Not server.HasExited Then server.Kill()
    End Sub

    ''' <summary>Lets the forms run for the given time, as the program's message loop would.</summary>
    Public Shared Sub Pump(Optional ms As Integer = 200)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>Queues a handler for the next modal dialog (a message box or a ShowDialog form).</summary>
    Public Shared Sub OnDialog(handler As Action(Of Form))
        answers.Enqueue(handler)
        If modalTimer Is Nothing Then
            modalTimer = New Timer With {.Interval = 100}
        End If
        modalTimer.Start()
    End Sub

    ''' <summary>Queues the button to press on the next message box; its text is kept in Messages.</summary>
    Public Shared Sub Answer(button As String)
        OnDialog(Sub(box) Click(box, button))
    End Sub

    Public Shared Sub Click(box As Form, button As String)
        box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
    End Sub

    ''' <summary>A control or menu item of a form, by its designer name.</summary>
    Public Shared Function Member(owner As Object, name As String) As Object
        Return owner.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(owner)
    End Function

    ''' <summary>Clicks a control as the user would (a picture box or a tick box, which have no PerformClick).</summary>
    Public Shared Sub Press(ctl As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
        Pump(50)
    End Sub

    Private Shared Sub modalTimer_Tick(sender As Object, e As EventArgs) Handles modalTimer.Tick
        Dim box = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If box Is Nothing OrElse answers.Count = 0 Then Return
        Dim textField = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If textField IsNot Nothing Then Messages.Add(CStr(textField.GetValue(box)))
        answers.Dequeue()(box)
        If answers.Count = 0 Then modalTimer.Stop()
    End Sub

    ''' <summary>Runs SQL through the program's own Module1.</summary>
    Public Shared Function Scalar(sql As String) As Object
        Return Module1.execute_scalar(sql)
    End Function

    ''' <summary>
    ''' Puts the database and the windows back as a new start behind the CD check leaves them:
    ''' nothing selected, English, no person, and PalmMaster open with no child screens.
    ''' </summary>
    Friend Shared Function Start() As PalmMaster
        Messages.Clear()
        answers.Clear()
        If modalTimer IsNot Nothing Then modalTimer.Stop()
        Module1.executenonquery("update PalmMaster set Stts=0; delete from PrintMaster; delete from PersonInfo; " &
            "update Lnguge set Lang='English' where id=1; update LastPerson set ID=' ', PrsnName=' ', PrsnCity=' ', PrsnAdd=' ' where TtlId=3; " &
            "update HeaderInfo set CompanyName='Company Name', Add1='Address Line 1', Add2='Address Line 2', LastPerson=' ' where ID=1")
        Dim main = F.PalmMaster
        For Each child In main.MdiChildren
            child.Close()
        Next
        main.nme = Nothing
        main.Text = "Palm Master"
        main.Show()
        main.EnglishToolStripMenuItem.Checked = True
        Pump()
        Return main
    End Function
End Class

''' <summary>The program's own default form instances (My.Forms), as its code reaches them.</summary>
Friend Module App
    Friend ReadOnly Property F As Palm_Master.My.MyProject.MyForms
        Get
            Return Palm_Master.My.MyProject.Forms
        End Get
    End Property
End Module
