' Holds the print layout settings and draws one label page: a QR image with an IMEI text block
' beside it, and for one module type a MAC address as well. ReadPrintConfig copies the saved
' settings into the shared PrinterPara and builds its font. PrinterBarCode reads only PrinterPara,
' so ReadPrintConfig must run first, or fontU is Nothing when the text is drawn. PrinterBarCode is
' called from a PrintPage handler with the image already generated.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports CMM363.Define

Module Mod_Define


    ''' <summary>
    ''' Shared, module-wide layout state. It is written by ReadPrintConfig and read on every printed
    ''' page.
    ''' </summary>
    Public PrinterPara As _PrinterPara

    '打印参数数据结构
    Public Structure _PrinterPara
        Public 打印机名称 As String
        Public 纸张宽度 As Int32
        Public 纸张高度 As Int32

        Public 二维码上边距 As Int32
        Public 二维码左边距 As Int32

        Public 字串上边距 As Int32
        Public 字串左边距 As Int32
        Public 字串行间距 As Int32

        Public 打印张数 As Int32
        Public 二维码大小 As String
        Public 纠错率 As String


        Public fontU As Font
        Public fontName As String
        Public fontSize As Single
        Public fontBolid As Boolean
    End Structure

    Public BarCode As String
    ''' <summary>
    ''' Text starts at the QR left margin plus the QR size plus the text left margin. Row n sits at
    ''' y = (fontU.Height + line spacing - 1) * n + text top margin, for rows 0 to 3.
    ''' </summary>
    Public Sub PrinterBarCode(ByVal image As Bitmap, ByVal ID As String, ByVal e As PrintPageEventArgs)
        Dim CharLen As Int32
        Dim StrC, Str As String

        '打印二维码

        '得到需要打印的图片区域(数值单位为MM)

        Dim rect As RectangleF = New RectangleF(PrinterPara.二维码左边距, PrinterPara.二维码上边距, PrinterPara.二维码大小, PrinterPara.二维码大小)

        '打印图片
        e.Graphics.DrawImage(image, rect)

        ' Normalises the trimmed ID to 24 characters for the four 6-character groups. For example,
        ' a 15-character ID gets "**********" appended and is then cut back to 24 characters.
        Str = Trim$(ID)
        CharLen = Str.Length
        If CharLen > 24 Then
            Str = Mid$(Str, 1, 24)
        ElseIf CharLen < 24 Then
            Str = Mid$(Str & "**********", 1, 24)
        End If
        e.Graphics.DrawString("IMEI:", PrinterPara.fontU, Brushes.Black, PrinterPara.二维码大小 + PrinterPara.字串左边距 + PrinterPara.二维码左边距, PrinterPara.字串上边距)
        StrC = Mid$(Str, 1, 6) + " " + Mid$(Str, 7, 6)
        ' The value is shifted right by four times the font size so it clears the "IMEI:" label.
        e.Graphics.DrawString(StrC, PrinterPara.fontU, Brushes.Black, PrinterPara.fontU.Size * 4 + PrinterPara.二维码大小 + PrinterPara.字串左边距 + PrinterPara.二维码左边距, PrinterPara.字串上边距)
        StrC = Mid$(Str, 13, 6) + " " + Mid$(Str, 19, 6)
        e.Graphics.DrawString(StrC, PrinterPara.fontU, Brushes.Black, PrinterPara.fontU.Size * 4 + PrinterPara.二维码大小 + PrinterPara.字串左边距 + PrinterPara.二维码左边距, PrinterPara.fontU.Height + PrinterPara.字串行间距 - 1 + PrinterPara.字串上边距)

        ' The MAC rows are drawn only when the configured module name equals ContrNames(1).
        If ContrConfig.ModuleName = ContrNames(1) Then
            Dim BC As BigConfig
            BC = ContrConfig.BigConfigList(0)
            ' Config entries 5 to 10 each become two hex digits joined by colons. For example, 10
            ' gives "0A", and 256 gives "00" because only the last two digits are kept.
            Str = Microsoft.VisualBasic.Right("0" & Hex(BC.ConfigList(5).ModValue), 2) + ":" + Microsoft.VisualBasic.Right("0" & Hex(BC.ConfigList(6).ModValue), 2) + ":" + Microsoft.VisualBasic.Right("0" & Hex(BC.ConfigList(7).ModValue), 2) + ":" + Microsoft.VisualBasic.Right("0" & Hex(BC.ConfigList(8).ModValue), 2) + ":" + Microsoft.VisualBasic.Right("0" & Hex(BC.ConfigList(9).ModValue), 2) + ":" + Microsoft.VisualBasic.Right("0" & Hex(BC.ConfigList(10).ModValue), 2)
            BC = Nothing
            e.Graphics.DrawString("MAC:", PrinterPara.fontU, Brushes.Black, PrinterPara.二维码大小 + PrinterPara.字串左边距 + PrinterPara.二维码左边距, (PrinterPara.fontU.Height + PrinterPara.字串行间距 - 1) * 2 + PrinterPara.字串上边距)
            e.Graphics.DrawString(" " + Str, PrinterPara.fontU, Brushes.Black, PrinterPara.二维码大小 + PrinterPara.字串左边距 + PrinterPara.二维码左边距, (PrinterPara.fontU.Height + PrinterPara.字串行间距 - 1) * 3 + PrinterPara.字串上边距)


        End If

    End Sub

    Public Sub ReadPrintConfig()
        With PrinterPara

            .打印机名称 = My.Settings.打印机名称

            .纸张宽度 = My.Settings.纸张长度
            .纸张高度 = My.Settings.纸张宽度

            .二维码上边距 = My.Settings.二维码上边距
            .二维码左边距 = My.Settings.二维码左边距

            .字串上边距 = My.Settings.字串上边距
            .字串左边距 = My.Settings.字串左边距
            .字串行间距 = My.Settings.字串行间距

            .打印张数 = My.Settings.打印张数

            .二维码大小 = My.Settings.二维码大小
            .纠错率 = My.Settings.纠错率
            .fontName = My.Settings.fontName
            .fontSize = My.Settings.fontSize
            .fontBolid = My.Settings.fontBolid
            ' The font is built once here from the name, size and bold flag, and is reused for
            ' every page.
            .fontU = New Font(.fontName, .fontSize, If(.fontBolid, FontStyle.Bold, FontStyle.Regular))

        End With
    End Sub


End Module
