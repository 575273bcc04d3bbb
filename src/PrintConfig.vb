' Prints the current controller configuration in two stages. Prepare writes a text listing to
' PrintConfigTemp.hgm in the program folder, then opens a print preview of a PrintDocument whose
' event handlers read that file back. pd_BeginPrint opens the file and resets the page counter,
' pd_PrintPage draws lines in two columns until the file runs out, and pd_EndPrint closes it. The
' font, reader and page number live in module fields shared by these handlers; printFont is set
' only in Prepare.
Imports System.Drawing.Printing
Imports System.IO


Module PrintConfig

    ''' <summary>
    ''' Set by Prepare; pd_PrintPage uses it both to draw each line and to measure the line height.
    ''' </summary>
    Private printFont As Font
    ''' <summary>
    ''' Stays open across pages, so each pd_PrintPage call continues from the line where the
    ''' previous page stopped.
    ''' </summary>
    Private streamToPrint As StreamReader
    Private PageNum As Integer
    ''' <summary>
    ''' A single dialog serves every call to Prepare, which is why the toolbar handler is removed
    ''' before it is added again.
    ''' </summary>
    Private PrintPreviewDialog1 As New PrintPreviewDialog()

    ''' <summary>
    ''' The entries of each block (ContrConfig.BigConfigList order) that are enable flags.
    ''' </summary>
    Private EnableEntries()() As Integer = {New Integer() {}, New Integer() {0}, New Integer() {0, 1}, New Integer() {},
                                            New Integer() {6}, New Integer() {3, 6, 10, 14, 18, 22, 26, 30, 34, 43, 47},
                                            New Integer() {3, 9}, New Integer() {3, 6, 9, 13, 40, 43, 46, 50}}

    ''' <summary>
    ''' Writes the listing of the current configuration to PrintConfigTemp.hgm beside the program,
    ''' which pd_BeginPrint reads: the model name, then each block's name and each entry's register
    ''' address and value. Then shows it in the preview, from which it can be printed.
    ''' </summary>
    Public Sub Prepare()
        Try
            ModName = ContrConfig.Name
            Using writer As New StreamWriter(Application.StartupPath & "\" & "PrintConfigTemp.hgm")
                writer.WriteLine(ContrConfig.Name)
                For Block As Integer = 0 To ContrConfig.BigConfigList.Count - 1
                    writer.WriteLine("[" & ContrConfig.BigConfigList(Block).Name & "]")
                    For Entry As Integer = 0 To ContrConfig.BigConfigList(Block).ConfigList.Count - 1
                        With ContrConfig.BigConfigList(Block).ConfigList(Entry)
                            ' Entries listed for this block in EnableEntries print as a word from
                            ' GetEnable instead of the raw value; for example, block 1 entry 0
                            ' shows Enable or Disable. EnableEntries has eight rows, for blocks 0
                            ' to 7.
                            If EnableEntries(Block).Contains(Entry) Then
                                writer.WriteLine(.Address & "    " & GetEnable(.IndataValue))
                            Else
                                writer.WriteLine(.Address & "    " & .IndataValue)
                            End If
                        End With
                    Next
                Next
            End Using
            printFont = New Font("宋体", 9)
            Dim pd As New PrintDocument()
            AddHandler pd.BeginPrint, AddressOf pd_BeginPrint
            AddHandler pd.PrintPage, AddressOf pd_PrintPage
            AddHandler pd.EndPrint, AddressOf pd_EndPrint
            PrintPreviewDialog1.Document = pd
            For Each Bar As ToolBar In PrintPreviewDialog1.Controls.OfType(Of ToolBar)()
                ' Removing first keeps one handler per toolbar, so a repeated Prepare does not
                ' print twice per click.
                RemoveHandler Bar.ButtonClick, AddressOf Preview_ButtonClick
                AddHandler Bar.ButtonClick, AddressOf Preview_ButtonClick
            Next
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            MsgBox(Info(info_Text.打印发生错误), MsgBoxStyle.Exclamation, Info(info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Mono's preview leaves its print button (Tag 0 on its ToolBar) without action, so the listing
    ''' is printed from here; the .NET preview has no ToolBar and prints by itself.
    ''' </summary>
    Private Sub Preview_ButtonClick(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs)
        If Not Equals(e.Button.Tag, 0) Then Exit Sub
        Try
            ' The preview left its own controller on the document.
            PrintPreviewDialog1.Document.PrintController = New StandardPrintController()
            PrintPreviewDialog1.Document.Print()
        Catch ex As Exception
            MsgBox(Info(info_Text.打印发生错误), MsgBoxStyle.Exclamation, Info(info_Text.提示))
        End Try
    End Sub

    Private Sub pd_BeginPrint(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintEventArgs)
        ' Reset on every pass, since the preview and a later print each start reading the file
        ' afresh.
        PageNum = 0
        streamToPrint = New StreamReader(Application.StartupPath & "\" & "PrintConfigTemp.hgm")


    End Sub

    Private Sub pd_EndPrint(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintEventArgs)

        streamToPrint.Close()

        ' Only a real print reports completion; rendering preview pages also ends here but shows
        ' no message.
        If ev.PrintAction = PrintAction.PrintToPrinter Then
            If ev.Cancel = False Then
                MsgBox(Info(info_Text.打印完毕), MsgBoxStyle.Information, Info(info_Text.提示))
            End If


        End If
    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim count As Integer = 0
        Dim LineTop As Single = 0
        Dim PageLine As Integer = 0
        Dim left As Single = ev.MarginBounds.Left - 20
        Dim top As Single = ev.MarginBounds.Top - 50
        Dim line As String = Nothing

        ' Lines per page for two columns: the margin height divided by the line height, plus 2,
        ' for each column. For a 900-unit margin and 15-unit lines, that gives (60 + 2) × 2 = 124.
        PageLine = 2 * (CInt(ev.MarginBounds.Height / printFont.GetHeight(ev.Graphics)) + 2)


        PageNum = PageNum + 1

        Using TitleFont As New Font("Arial", 14), PageFont As New Font("Arial", 10)
            ev.Graphics.DrawString(ModName & " Config", TitleFont, Brushes.Black, _
                                       left, 10, New StringFormat())


            ev.Graphics.DrawString("Page:" & PageNum, PageFont, Brushes.Black, _
                           ev.MarginBounds.Width - 50, 30, New StringFormat())
        End Using


        While count < PageLine
            line = streamToPrint.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            ' The first half of the page's lines fill the left column; the rest are drawn 350
            ' units to the right.
            If count < PageLine / 2 Then
                LineTop = top + count * (printFont.GetHeight(ev.Graphics) + 1)

                ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                                   left, LineTop, New StringFormat())


            Else
                LineTop = top + (count - PageLine / 2) * (printFont.GetHeight(ev.Graphics) + 1)
                ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                                   left + 350, LineTop, New StringFormat())

            End If
            count = count + 1
        End While


        ' Another page is requested while unread lines remain in the file.
        If Not (streamToPrint.EndOfStream) Then

            ev.HasMorePages = True

        Else

            ev.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' A value of 1 gives the enabled word and any other value the disabled one. Only simplified
    ''' Chinese gets Chinese words; every other language gets English.
    ''' </summary>
    Private Function GetEnable(ByVal N As UShort) As String
        If LanguageSoft = Language.简体中文 Then
            If N = 1 Then
                Return ("使能")
            Else
                Return ("不使能")
            End If

        Else
            If N = 1 Then
                Return ("Enable")
            Else
                Return ("Disable")
            End If
        End If
    End Function

End Module
