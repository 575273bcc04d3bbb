''' <summary>
''' The main window's progress bar, cancel button and open page, reached from any thread: reading
''' and writing run off the UI thread, so each call is passed to the window's own thread.
''' </summary>
Module Mod_UI
    ''' <summary>
    ''' My.Forms gives each thread its own instance, so the window that runs keeps itself here.
    ''' </summary>
    Public MainWindow As FrmMain

    ''' <summary>
    ''' 0 to 100 shows the progress; -1 ends it and hides the bar.
    ''' </summary>
    Public Sub SetProgressBarValue(ByVal Value As Integer)
        If MainWindow.InvokeRequired Then
            MainWindow.Invoke(New Action(Of Integer)(AddressOf SetProgressBarValue), Value)
            Exit Sub
        End If
        If Value < 0 Then
            MainWindow.ProgressBar1.Visible = False
        Else
            MainWindow.ProgressBar1.Value = Math.Min(Value, 100)
            MainWindow.ProgressBar1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The cancel button sets CancelFlag, which the write checks before each register.
    ''' </summary>
    Public Sub UI_Set_Exitbutton(ByVal Enabled As Boolean)
        If MainWindow.InvokeRequired Then
            MainWindow.Invoke(New Action(Of Boolean)(AddressOf UI_Set_Exitbutton), Enabled)
            Exit Sub
        End If
        MainWindow.Button1.Enabled = Enabled
    End Sub

    ''' <summary>
    ''' Turning the open page off and on runs its EnabledChanged handler, which reads or writes by
    ''' ReadWriteFlag.
    ''' </summary>
    Public Sub UI_Set_fr_From()
        If MainWindow.InvokeRequired Then
            MainWindow.Invoke(New Action(AddressOf UI_Set_fr_From))
            Exit Sub
        End If
        Define.fr.Enabled = False
        Define.fr.Enabled = True
    End Sub
End Module
