Imports System.Net

''' <summary>
''' データダウンロード and VerUP against the stand-in server, which serves a folder of these tests.
''' </summary>
Public Class DownloadTests
    ''' <summary>
    ''' Files put here are what the local server returns for a request path ending in
    ''' /download/NAME.
    ''' </summary>
    Private Shared ReadOnly served As String = Path.Combine(UI.Folder, "served")

    ''' <summary>
    ''' Runs once, before the class is first used. Port 0 lets the listener take a free port, and
    ''' setting the default proxy routes every WebRequest of the test process to it.
    ''' </summary>
    Shared Sub New()
        Directory.CreateDirectory(served)
        Dim server As Sockets.TcpListener = DataServer.DataServer.Start(served, 0)
        WebRequest.DefaultWebProxy = New WebProxy("http://" & server.LocalEndpoint.ToString)
    End Sub

    Private Shared Sub Serve(ByVal version As String)
        ' ver.dat is written in Shift_JIS as "LOTO WORKER," followed by the version and CRLF.
        File.WriteAllText(Path.Combine(served, "ver.dat"), "LOTO WORKER," & version & vbCrLf, Encoding.GetEncoding(932))
    End Sub

    <Fact>
    Public Sub DownloadReplacesTheDataAndRecomputesEveryTab()
        Dim draws() As String = UI.Draws(320, seed:=5)
        File.WriteAllLines(Path.Combine(served, "loto.dat"), draws, Encoding.GetEncoding(932))
        ' save.dat from the tests' download folder is served beside loto.dat, so a request for it
        ' finds a file too.
        File.Copy(Path.Combine(UI.Folder, "download", "save.dat"), Path.Combine(served, "save.dat"), True)
        Serve("1.196")
        UI.Run(Sub()
                   UI.AnswerMessage(DialogResult.OK)
                   Dim f As LOTO6.Form1 = UI.Start()
                   f.データダウンロードToolStripMenuItem.PerformClick()
                   Assert.Equal(draws, File.ReadAllLines(Path.Combine(UI.Data, "loto.dat"), Encoding.GetEncoding(932)))
                   Assert.Equal(320, f.saikou)
                   ' The grid's first cell holds the latest draw's first number, which is the
                   ' second field of draws(320).
                   Assert.Equal(CInt(draws(320).Split(","c)(1)), f.DGV1(0, 0).Value)
                   Assert.True(f.TabControl1.Enabled)
                   Assert.True(f.Button4.Enabled)
                   Assert.Equal(6, f.DGV2.Rows.Count)
                   Assert.Equal(4, f.DGV32.Rows.Count)
                   Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is LOTO6.SplashScreen1)
                   ' A second download counts the draws once, not twice (zensyutuLoad leaves out the oldest).
                   ' Without 次出率 (box 47) the numbers not in the latest draw score below zero, and お任せ
                   ' still ranks all 43.
                   f.CheckBox47.Checked = False
                   f.データダウンロードToolStripMenuItem.PerformClick()
                   ' 319 × 6 = 1914, one count for each number of 319 draws. Counting the data
                   ' twice would give 3828.
                   Assert.Equal(319 * 6, Enumerable.Range(1, 43).Sum(Function(n) f.zensyutu(n, 1)))
                   f.B18.PerformClick()
                   ' Range(-4, 10) covers -4 to 5, four numbers each, 40 in all; the other three
                   ' numbers fall outside that range.
                   Assert.All(Enumerable.Range(-4, 10), Sub(v) Assert.Equal(4, Enumerable.Range(1, 43).Count(Function(n) f.Tar(n) = v)))
                   ' A failed download says so and keeps the data.
                   File.Delete(Path.Combine(served, "loto.dat"))
                   ' With loto.dat gone the server answers 404. The message is checked, and the
                   ' local loto.dat must still hold the earlier draws.
                   Assert.Contains("接続エラー", UI.Said(Sub() f.データダウンロードToolStripMenuItem.PerformClick()))
                   Assert.Equal(draws, File.ReadAllLines(Path.Combine(UI.Data, "loto.dat"), Encoding.GetEncoding(932)))
                   Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(x) TypeOf x Is LOTO6.SplashScreen1)
               End Sub)
    End Sub

    <Fact>
    Public Sub VersionCheckSaysLatestOrAsksAboutTheNewerOne()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   ' Serving the program's own version must give the up-to-date message.
                   Serve(f.Verup)
                   Dim said As StringBuilder = UI.AnswerMessage(DialogResult.OK)
                   f.VerUPToolStripMenuItem.PerformClick()
                   Assert.Contains("最新版です", said.ToString)
                   Serve("9.999")
                   ' Answering No declines the update, and no ver.dat may be left in the tests'
                   ' folder.
                   said = UI.AnswerMessage(DialogResult.No)
                   f.VerUPToolStripMenuItem.PerformClick()
                   Assert.Contains("更新されています", said.ToString)
                   Assert.False(File.Exists(Path.Combine(UI.Folder, "ver.dat")))
                   ' Without ver.dat the server answers 404, which must show 接続エラー.
                   File.Delete(Path.Combine(served, "ver.dat"))
                   Assert.Contains("接続エラー", UI.Said(Sub() f.VerUPToolStripMenuItem.PerformClick()))
               End Sub)
    End Sub
End Class
