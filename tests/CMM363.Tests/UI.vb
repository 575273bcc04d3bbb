''' <summary>
''' Runs each test's steps on one UI thread with a message loop, as the program runs, so that
''' reading and writing off that thread can pass their progress back to the main window.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Module UI
    Private Pump As Control

    Public Sub Run(ByVal Job As Action)
        If Pump Is Nothing Then
            Dim Ready As New Threading.ManualResetEvent(False)
            Dim Loop_ As New Threading.Thread(Sub()
                                                  Pump = New Control()
                                                  Pump.CreateControl()
                                                  Ready.Set()
                                                  Application.Run()
                                              End Sub)
            Loop_.IsBackground = True
            Loop_.SetApartmentState(Threading.ApartmentState.STA)
            Loop_.Start()
            Ready.WaitOne()
        End If
        Pump.Invoke(Job)
    End Sub

    ''' <summary>
    ''' The main window as the program starts it: the UI thread's default instance, shown, with
    ''' a fresh configuration of the model, as choosing the model gives.
    ''' </summary>
    Public Function MainForm() As FrmMain
        Dim Main As FrmMain = CMM363.My.MyProject.Forms.FrmMain
        Main.Show()
        Main.CMM3663GToolStripMenuItem.PerformClick()
        Return Main
    End Function

    ''' <summary>
    ''' Chooses a tree node by its key, as a click does.
    ''' </summary>
    Public Sub ChooseNode(ByVal Main As FrmMain, ByVal Key As String)
        Main.TreeView1.SelectedNode = Main.TreeView1.Nodes.Find(Key, True)(0)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs Job and answers each message box it shows with Answer; returns the boxes' texts.
    ''' </summary>
    Public Function Answering(ByVal Answer As DialogResult, ByVal Job As Action) As List(Of String)
        Dim Texts As New List(Of String)
        Dim Clock As New Timer With {.Interval = 50}
        AddHandler Clock.Tick, Sub()
                                   For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If Box.GetType().Name = "MessageBoxForm" AndAlso Box.Visible Then
                                           Texts.Add(CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)))
                                           Box.DialogResult = Answer
                                       End If
                                   Next
                               End Sub
        Clock.Start()
        Try
            Job()
        Finally
            Clock.Dispose()
        End Try
        Return Texts
    End Function

    ''' <summary>
    ''' Points the controller stand-in at a copy of the shipped register file with Lines
    ''' ("register value") added after it, which override; returns the copy's path.
    ''' </summary>
    Public Function UseController(ByVal ParamArray Lines() As String) As String
        Dim Path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(Path, IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "registers.txt")).Concat(Lines).ToArray())
        Environment.SetEnvironmentVariable("CMM363_REGISTERS", Path)
        Return Path
    End Function

    ''' <summary>
    ''' Runs Job and, each time a dialog of type TDialog shows, lets Answer work it as a user would.
    ''' </summary>
    Public Sub OnDialog(Of TDialog As Form)(ByVal Answer As Action(Of TDialog), ByVal Job As Action)
        Dim Clock As New Timer With {.Interval = 50}
        AddHandler Clock.Tick, Sub()
                                   Dim Dialog As TDialog = Application.OpenForms.OfType(Of TDialog)().FirstOrDefault(Function(F) F.Visible)
                                   If Dialog IsNot Nothing Then Answer(Dialog)
                               End Sub
        Clock.Start()
        Try
            Job()
        Finally
            Clock.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Lets the UI thread work until Done holds, for at most ten seconds.
    ''' </summary>
    Public Sub WaitFor(ByVal Done As Func(Of Boolean))
        Dim Until_ As Date = Now.AddSeconds(10)
        Do Until Done() OrElse Now > Until_
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Module
