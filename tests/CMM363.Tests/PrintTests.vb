Imports System.Drawing.Printing

Public Class PrintTests
    Private Shared Sub CallPrintConfig(ByVal Name As String, ByVal Args As EventArgs)
        GetType(FrmMain).Assembly.GetType("CMM363.PrintConfig").GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, {Nothing, Args})
    End Sub

    <Fact>
    Public Sub ListingHoldsTheValuesAndItsFirstPageIsDrawn()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                ChooseNode(Main, "负载")
                CType(Define.fr, Frm_Load_SG636_2G).EditConfig_2.CValue = 777
                ChooseNode(Main, "GSM")
                OnDialog(Of PrintPreviewDialog)(Sub(Preview) Preview.Close(), Sub() Answering(DialogResult.OK, AddressOf Main.PrintToolStripMenuItem.PerformClick))
                Dim Listing() As String = IO.File.ReadAllLines(Application.StartupPath & "\" & "PrintConfigTemp.hgm")
                Assert.Equal("CMM363-2G", Listing(0))
                Assert.Contains("2101    777", Listing)
                Assert.Contains("1200    使能", Listing)
                Assert.Contains("1201    不使能", Listing)
                Using Page As New Bitmap(850, 1100)
                    Dim Args As PrintPageEventArgs
                    Using Paper As Graphics = Graphics.FromImage(Page)
                        Paper.Clear(Color.White)
                        Args = New PrintPageEventArgs(Paper, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
                        CallPrintConfig("pd_BeginPrint", New PrintEventArgs())
                        CallPrintConfig("pd_PrintPage", Args)
                        CallPrintConfig("pd_EndPrint", New PrintEventArgs())
                    End Using
                    Assert.True(Args.HasMorePages)
                    ' The first column starts at the left margin less 20 with the model name.
                    Assert.Contains(Enumerable.Range(80, 100).Select(Function(X) Page.GetPixel(X, 60).R), Function(R) R < 128)
                End Using
            End Sub)
    End Sub

    ''' <summary>
    ''' The label's pixels, read once its drawing is finished.
    ''' </summary>
    Private Shared Function Label(ByVal ID As String) As Integer()
        Using Image As New Bitmap(44, 44), Page As New Bitmap(200, 60)
            Using Paper As Graphics = Graphics.FromImage(Page)
                Paper.Clear(Color.White)
                PrinterBarCode(Image, ID, New PrintPageEventArgs(Paper, New Rectangle(0, 0, 200, 60), New Rectangle(0, 0, 200, 60), Nothing))
            End Using
            Return (From Y In Enumerable.Range(0, 60) From X In Enumerable.Range(0, 200) Select Page.GetPixel(X, Y).ToArgb()).ToArray()
        End Using
    End Function

    <Fact>
    Public Sub LabelRowsCutALongIdAtTwentyFourAndAddTenStarsToAShortOne()
        Run(Sub()
                MainForm()
                ReadPrintConfig()
                Assert.True(Label("123456789012345678901234").SequenceEqual(Label("1234567890123456789012345678")), "long")
                Assert.True(Label("12345678901234**********").SequenceEqual(Label("12345678901234")), "short")
                ' Only ten stars are added, so a shorter ID leaves its last group short.
                Assert.False(Label("1234567890123***********").SequenceEqual(Label("1234567890123")), "shorter")
            End Sub)
    End Sub

    <Fact>
    Public Sub LabelWithoutAPrinterAsksForOne()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                CMM363.My.MySettings.Default.打印机名称 = ""
                Assert.Equal({Info(info_Text.请选择打印机)}, Answering(DialogResult.OK, AddressOf Main.PrintLabelToolStripMenuItem.PerformClick))
            End Sub)
    End Sub

    <Fact>
    Public Sub LabelOnAMissingPrinterSaysPrintFailInEnglish()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                Main.SetLanguage(Define.Language.英文)
                Try
                    ReadPrintConfig()
                    PrinterPara.打印机名称 = "NoSuchPrinter"
                    Assert.Equal({"Print fail!"}, Answering(DialogResult.OK, Sub() Main.PrintLabel("ABC123")))
                Finally
                    Main.SetLanguage(Define.Language.简体中文)
                End Try
            End Sub)
    End Sub
End Class
