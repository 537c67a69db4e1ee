Imports System.Reflection
Imports System.Threading
Imports AskKeyPro

''' <summary>
''' Test helpers. Every test body runs on one thread, where the program's default form
''' instances (My.Forms) live, with ApplicationData in a temporary folder. Form1_Load is never
''' run: its trial check ends the process.
''' </summary>
Friend Module Helpers

    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", IO.Path.Combine(IO.Path.GetTempPath(), "askkey-tests-" & Guid.NewGuid().ToString("N")))
        Dim t As New Thread(Sub()
                                For Each body As Action In Work.GetConsumingEnumerable()
                                    body()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs body on the forms' thread; a body that waits on a dialog fails after a minute.</summary>
    Public Sub OnUI(body As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The test is still waiting, on a dialog or message box.")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>The program's default form instances on this thread.</summary>
    Public ReadOnly Property Forms As Global.AskKeyPro.My.MyProject.MyForms
        Get
            Return Global.AskKeyPro.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Main As Form1
        Get
            Return Forms.Form1
        End Get
    End Property

    ''' <summary>
    ''' A first run: what Form1_Load does behind its trial check, through the program's own parts,
    ''' from an empty settings folder: the company and app folders, the settings files, the
    ''' settings read, and the two mark lists. Form1 is shown, its Load handler taken off, and any
    ''' other window left open is closed.
    ''' </summary>
    Public Sub Setup()
        DetachLoad()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If open IsNot Main Then open.Close()
        Next
        Dim appData As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        If IO.Directory.Exists(IO.Path.Combine(appData, Main.CompanyFolder)) Then IO.Directory.Delete(IO.Path.Combine(appData, Main.CompanyFolder), True)
        Global.AskKeyPro.My.MyProject.Computer.FileSystem.CreateDirectory(IO.Path.Combine(appData, Main.CompanyFolder, Main.AppFolder))
        SettingsFile.CreateSettings()
        SettingsReader.ReadSettings()
        Main.ListViewS1.Items.Clear()
        Main.ListViewS2.Items.Clear()
        For i As Integer = 1 To 240
            Main.ListViewS1.Items.Add(StringModule1.NthField(SettingsReader.set011, ",", i))
            Main.ListViewS2.Items.Add(StringModule1.NthField(SettingsReader.set012, ",", i))
        Next
        Main.Show()
        Main.OutBoxR1.Text = ""
        Main.Label0.Visible = False
    End Sub

    ''' <summary>
    ''' Takes Form1_Load off Form1's Load event, so that a form which shows Form1 again (Form3 on
    ''' closing) never reaches the trial check, whose End would end the test run.
    ''' </summary>
    Public Sub DetachLoad()
        Dim load As MethodInfo = GetType(Form1).GetMethod("Form1_Load", BindingFlags.Instance Or BindingFlags.NonPublic)
        RemoveHandler Main.Load, CType([Delegate].CreateDelegate(GetType(EventHandler), Main, load), EventHandler)
    End Sub

    ''' <summary>Lets the forms' timers tick for a while.</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Answers the next modal dialog from a timer started before the call that opens it: look
    ''' sees the dialog, then its button with this text is clicked.
    ''' </summary>
    Public Sub AnswerDialog(button As String, Optional look As Action(Of Form) = Nothing)
        Dim answer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open.Modal)
                                    If dialog Is Nothing Then Return
                                    answer.Stop()
                                    If look IsNot Nothing Then look(dialog)
                                    dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                                End Sub
        answer.Start()
    End Sub

    ''' <summary>Raises a control's event as a user would, through its protected On method.</summary>
    Public Sub Raise(target As Object, onMethod As String, args As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>A key pressed and let go while target has the focus, as the window system sends it.</summary>
    Public Sub Press(target As Control, key As Keys)
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each keyMessage As Integer In {&H100, &H101}
            wndProc.Invoke(target, {Message.Create(target.Handle, keyMessage, New IntPtr(key), IntPtr.Zero)})
        Next
    End Sub

    Public Sub Click(control As Object)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Public Function Setting(name As String) As String
        Dim doc As New Xml.XmlDocument()
        doc.Load(Main.settingsxml0)
        Return doc.SelectSingleNode("Data/" & name).InnerText
    End Function

End Module
