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
    ''' The main window as the program starts it: the UI thread's default instance, shown.
    ''' </summary>
    Public Function MainForm() As FrmMain
        Dim Main As FrmMain = CMM363.My.MyProject.Forms.FrmMain
        Main.Show()
        Return Main
    End Function

    ''' <summary>
    ''' Chooses a tree node by its key, as a click does.
    ''' </summary>
    Public Sub ChooseNode(ByVal Main As FrmMain, ByVal Key As String)
        Main.TreeView1.SelectedNode = Main.TreeView1.Nodes.Find(Key, True)(0)
        Application.DoEvents()
    End Sub
End Module
