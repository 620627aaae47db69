' Finds the first-prize line's rank. The six numbers in Form1's grid row 0 are joined as a
' two-digit comma list and matched against junni.dat. The kekka.dat line at the same position is
' taken, and its one-based place in kekka.dat, sorted descending, is shown.
Partial Public Class チェックツール
    Inherits System.Windows.Forms.Form

    Public suujikekka As String = GetAppPath() & "\kekka.dat"
    Public junnikekka As String = GetAppPath() & "\junni.dat"

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim idx As Integer
        Dim gm(5) As Integer

        gm(0) = CInt(Form1.DGV1(0, 0).Value)
        gm(1) = CInt(Form1.DGV1(1, 0).Value)
        gm(2) = CInt(Form1.DGV1(2, 0).Value)
        gm(3) = CInt(Form1.DGV1(3, 0).Value)
        gm(4) = CInt(Form1.DGV1(4, 0).Value)
        gm(5) = CInt(Form1.DGV1(5, 0).Value)

        '１等の順位結果（公式の順位結果)
        Dim i As Integer
        Dim syoki As String
        Dim sr As IO.StreamReader = New IO.StreamReader(junnikekka, System.Text.Encoding.GetEncoding(65001))
        syoki = gm(0).ToString("00") & "," & gm(1).ToString("00") & "," & gm(2).ToString("00") & "," & gm(3).ToString("00") & "," & gm(4).ToString("00") & "," & gm(5).ToString("00")

        ' i counts junni.dat's lines; the last equal line wins, and with no match idx stays 0, so
        ' kekka.dat's first line is used.
        Do Until sr.Peek() <= -1
            Dim word As String = sr.ReadLine()
            If word = syoki Then idx = i
            i = i + 1
        Loop
        sr.Close()

        ' ar has one slot per junni.dat line, so kekka.dat is read in step with it, line for line.
        Dim ar() As String = New String(i - 1) {}
        Dim tg As Integer

        Dim r As IO.StreamReader = New IO.StreamReader(suujikekka, System.Text.Encoding.GetEncoding(65001))
        Dim winningLine As String

        Do Until r.Peek() <= -1
            Dim word As String = r.ReadLine()
            If idx = tg Then winningLine = word
            ar(tg) = word
            tg = tg + 1
        Loop
        r.Close()

        ' Sorted as text by the default comparer, then reversed so the greatest line comes first;
        ' IndexOf takes the first equal entry.
        System.Array.Sort(ar)
        System.Array.Reverse(ar)

        Dim oa As Integer

        oa = System.Array.IndexOf(ar, winningLine)
        MessageBox.Show((oa + 1).ToString() & "位", "1等順位結果", MessageBoxButtons.OK)
    End Sub
End Class
