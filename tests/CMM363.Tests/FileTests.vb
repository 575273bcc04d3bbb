Public Class FileTests
    <Fact>
    Public Sub SavedFileOpensAfterNewAndAnotherModelsFileIsRefused()
        Run(Sub()
                Dim Main As FrmMain = MainForm()
                ChooseNode(Main, "负载")
                CType(Define.fr, Frm_Load_SG636_2G).EditConfig_2.CValue = 777
                Dim File As String = IO.Path.GetTempFileName() & ".hgm"
                Assert.Equal({Info(info_Text.文件保存成功)}, Answering(DialogResult.OK, Sub() Main.SaveTo(File)))
                Answering(DialogResult.Yes, AddressOf Main.NewToolStripMenuItem.PerformClick)
                Assert.Equal(CLng(Initvalue_SG363_2G.InitValue_Load(1)), CType(Define.fr, Frm_Load_SG636_2G).EditConfig_2.CValue)
                Main.OpenFile(File)
                Assert.Equal(777L, CType(Define.fr, Frm_Load_SG636_2G).EditConfig_2.CValue)
                IO.File.WriteAllText(File, IO.File.ReadAllText(File).Replace("CMM363-2G", "CMM366-ET"))
                Assert.Equal({Info(info_Text.文件类型错误)}, Answering(DialogResult.OK, Sub() Main.OpenFile(File)))
                Assert.Equal({Info(info_Text.文件保存失败)}, Answering(DialogResult.OK, Sub() Main.SaveTo(IO.Path.Combine(IO.Path.GetTempPath(), "no-folder", "a.hgm"))))
            End Sub)
    End Sub
End Class
