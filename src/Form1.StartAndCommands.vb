Imports System.IO 'Streamクラスがある名前空間
Imports System.Text
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Shared Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The 800x600 layout is the base that the window-size menu scales from.
        Sizes()
        win = Me.Size
        If File.Exists(lotod) Then
            sai()
            kakod()
            zensyutuLoad()
            saikako11()
            saikako12()
            saikako13()
            saikako21()
            saikako22()
            saikako3()
            saikako32()
            syutyu()
        Else
            err = True
            TabControl1.Enabled = False
            MessageBox.Show("データファイルがありません。" & vbCrLf & "ツール → データダウンロードでデータを取得してください。", "データ確認")
        End If
        saveLoad()
        PB()
        endl()
    End Sub

    ''' <summary>
    ''' Reads data\loto.dat (Shift_JIS: a header line, then one draw a line, oldest first: draw
    ''' number, six numbers, bonus) into DGV1 with the latest draw in row 0.
    ''' </summary>
    Private Sub sai()
        DGV1.Rows.Clear()
        Dim lines() As String = File.ReadAllLines(lotod, Encoding.GetEncoding(932))
        saikou = lines.Length - 1
        For i As Integer = saikou To 1 Step -1
            Dim d() As String = lines(i).Split(","c)
            Dim r As Integer = DGV1.Rows.Add(CInt(d(1)), CInt(d(2)), CInt(d(3)), CInt(d(4)), CInt(d(5)), CInt(d(6)), CInt(d(7)))
            DGV1.Rows(r).HeaderCell.Value = d(0)
        Next
    End Sub

    ''' <summary>
    ''' Fills kako with the draws oldest first (index 6 the bonus) and DGV31 with how many of each
    ''' draw's six numbers fall in 01-10, 11-20, 21-30, 31-40 and 41-43, latest draw in row 0.
    ''' </summary>
    Private Sub kakod()
        ReDim kako(6, saikou - 1)
        DGV31.Rows.Clear()
        For X As Integer = 0 To saikou - 1
            Dim g(4) As Integer
            For j As Integer = 0 To 6
                kako(j, saikou - 1 - X) = DGV1(j, X).Value
                If j < 6 Then g((kako(j, saikou - 1 - X) - 1) \ 10) += 1
            Next
            DGV31.Rows.Add(g(0), g(1), g(2), g(3), g(4))
            DGV31.Rows(X).HeaderCell.Value = DGV1.Rows(X).HeaderCell.Value
        Next
    End Sub

    ''' <summary>
    ''' save.dat keeps the 48 priorities as "value,use" lines; settei.ini keeps the filters
    ''' ComboBox1-9, the data range CB1, the mode ComboBox11, the count and the window width.
    ''' </summary>
    Private Sub save()
        Directory.CreateDirectory(GetAppPath() & "\data")
        Dim s(47) As String
        For i As Integer = 1 To 48
            s(i - 1) = TrackBar(i) & "," & CHBox(i)
        Next
        File.WriteAllLines(sav, s)
        File.WriteAllLines(ini, New String() {Com(1), Com(2), Com(3), Com(4), Com(5), Com(6), Com(7), Com(8), Com(9), _
                                              CB1.SelectedIndex, ComboBox11.SelectedIndex, TextBox1.Text, Me.Width})
    End Sub

    Private Sub saveLoad()
        If File.Exists(sav) Then
            Dim s() As String = File.ReadAllLines(sav)
            For i As Integer = 1 To 48
                Dim d() As String = s(i - 1).Split(","c)
                CType(Controls.Find("TrackBar" & i, True)(0), TrackBar).Value = d(0)
                CType(Controls.Find("CheckBox" & i, True)(0), CheckBox).Checked = d(1)
            Next
        End If
        If File.Exists(ini) Then
            Dim s() As String = File.ReadAllLines(ini)
            For i As Integer = 1 To 9
                CType(Controls.Find("ComboBox" & i, True)(0), ComboBox).SelectedIndex = s(i - 1)
            Next
            CB1.SelectedIndex = s(9)
            ComboBox11.SelectedIndex = s(10)
            TextBox1.Text = s(11)
            Select Case s(12)
                Case Is < 800
                    ToolStripMenuItem3_Click(Nothing, Nothing)
                Case Is < 1024
                Case Else
                    ToolStripMenuItem5_Click(Nothing, Nothing)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Scales the fonts with the window, by the same factors as sizechng and Lochng.
    ''' </summary>
    Private Sub fontch()
        Dim f As Single
        Select Case Me.Width
            Case Is < 800
                f = 0.79
            Case Is < 1024
                f = 1
            Case Else
                f = 1.28
        End Select
        Me.Font = New Font(Control.DefaultFont.FontFamily, Control.DefaultFont.Size * f)
        For Each c As CheckBox In New CheckBox() {CheckBox44, CheckBox45, CheckBox46, CheckBox47, CheckBox48}
            c.Font = New Font(c.Font.FontFamily, 9.0! * f, FontStyle.Bold)
        Next
    End Sub

#Region "全表示"
    ' Each full window opens at normal size with the range chosen in its own group.
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        sec = True : secNo = COB1.SelectedIndex : LoadMost = True
        連帯率.Show()
        sec = False : LoadMost = False
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        sec = True : secNo = COB2.SelectedIndex : LoadMost = True
        次出率.Show()
        sec = False : LoadMost = False
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        LoadMost = True
        周期.Show()
        LoadMost = False
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        LoadMost = True
        連続率.Show()
        LoadMost = False
    End Sub
#End Region

#Region "予想計算"
    ''' <summary>
    ''' CB1's range as the statistics windows name it: "１０回以内" is "10回", and 全て stays 全て.
    ''' </summary>
    Public Function CB1Hani() As String
        Return StrConv(CB1.Text, VbStrConv.Narrow).Replace("以内", "")
    End Function

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        title = ComboBox11.SelectedIndex
        If title = 4 Then
            ' ランダム: 予想計算 only times this mode, so the combinations are drawn here.
            Dim r As New Random
            Dim seen As New HashSet(Of String)(ListBox1.Items.Cast(Of String))
            Dim n As Integer = TextBox1.Text
            Do While n > 0
                Dim c As New List(Of Integer)
                Do While c.Count < 6
                    Dim x As Integer = r.Next(1, 44)
                    If Not c.Contains(x) Then c.Add(x)
                Loop
                c.Sort()
                Dim s As String = String.Join(",", c.ConvertAll(Function(v) v.ToString("00")))
                If seen.Add(s) Then
                    ListBox1.Items.Add(s)
                    ListBox3.Items.Add(s)
                    n -= 1
                End If
            Loop
            Label83.Text = ListBox1.Items.Count
        Else
            ysoukeisann = True
        End If
        予想計算.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        ListBox1.Items.Clear()
        ListBox3.Items.Clear()
        Label83.Text = "0"
    End Sub

    ''' <summary>
    ''' Saves the predictions as UTF-8: a heading line, then one combination a line.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        SFD1.FileName = (saikou + 1).ToString & "_" & (title + 1).ToString
        If SFD1.ShowDialog() = DialogResult.OK Then
            Dim sw As New StreamWriter(SFD1.FileName, False, Encoding.GetEncoding(65001))
            sw.WriteLine("第" & (saikou + 1).ToString & "回予想数字(" & ComboBox11.Text & ")")
            For Each s As String In ListBox1.Items
                sw.WriteLine(s)
            Next
            sw.Close()
        End If
    End Sub

    ' The print tab's count follows the prediction count.
    Private Sub Label83_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label83.TextChanged
        Label87.Text = Label83.Text
    End Sub
#End Region

#Region "用紙印刷"
    Private Sub Button12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button12.Click
        If OFD1.ShowDialog() = DialogResult.OK Then
            ListBox4.Items.Clear()
            Dim s() As String = File.ReadAllLines(OFD1.FileName, Encoding.GetEncoding(65001))
            ' The first line is the heading.
            For i As Integer = 1 To s.Length - 1
                ListBox4.Items.Add(s(i))
            Next
            Label90.Text = ListBox4.Items.Count
        End If
    End Sub

    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click
        ListBox4.Items.Clear()
        Label90.Text = "0"
    End Sub

    ' The print list is saved one row a line: the six numbers, then the status.
    Private Sub Button18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button18.Click
        If OFD1.ShowDialog() = DialogResult.OK Then
            DGV.Rows.Clear()
            For Each s As String In File.ReadAllLines(OFD1.FileName, Encoding.GetEncoding(65001))
                DGV.Rows.Add(s.Split(","c))
            Next
        End If
    End Sub

    Private Sub Button19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button19.Click
        DGV.Rows.Clear()
    End Sub

    Private Sub Button20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button20.Click
        SFD1.FileName = (saikou + 1).ToString & "_印刷"
        If SFD1.ShowDialog() = DialogResult.OK Then
            Dim sw As New StreamWriter(SFD1.FileName, False, Encoding.GetEncoding(65001))
            For Each r As DataGridViewRow In DGV.Rows
                sw.WriteLine(String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))
            Next
            sw.Close()
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem2.Click
        For Each r As DataGridViewRow In DGV.SelectedRows
            DGV.Rows.Remove(r)
        Next
    End Sub

    Private Sub Button22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button22.Click
        PageSetupDialog1.Document = PrintDocument1
        PageSetupDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prints every row marked 印刷する, one combination a line, over as many pages as it takes,
    ''' then marks those rows 印刷済み.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button21.Click
        PrintDialog1.Document = PrintDocument1
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            pageP = 0
            pageI = 0
            PrintDocument1.Print()
            For Each r As DataGridViewRow In DGV.Rows
                If r.Cells(6).Value = "印刷する" Then r.Cells(6).Value = "印刷済み"
            Next
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If font1 Is Nothing Then font1 = New Font(Control.DefaultFont.FontFamily, 12)
        ' The print area is the page setup's margins.
        tate = Not e.PageSettings.Landscape
        psL = e.MarginBounds.Left
        psT = e.MarginBounds.Top
        psR = e.MarginBounds.Right
        psB = e.MarginBounds.Bottom
        PW = e.MarginBounds.Width
        PH = e.MarginBounds.Height
        pageP += 1
        xp = psL
        yp = psT
        e.Graphics.DrawString(pageP & "ページ", font1, Brushes.Black, xp, yp)
        yp += font1.Height * 2
        Do While pageI < DGV.Rows.Count
            If DGV(6, pageI).Value = "印刷する" Then
                If yp + font1.Height > psB Then
                    e.HasMorePages = True
                    Exit Sub
                End If
                Dim r As DataGridViewRow = DGV.Rows(pageI)
                e.Graphics.DrawString(r.Cells(0).Value & "  " & r.Cells(1).Value & "  " & r.Cells(2).Value & "  " & _
                                      r.Cells(3).Value & "  " & r.Cells(4).Value & "  " & r.Cells(5).Value, font1, Brushes.Black, xp, yp)
                yp += font1.Height
            End If
            pageI += 1
        Loop
        e.HasMorePages = False
    End Sub
#End Region

End Class
