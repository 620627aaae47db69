''' <summary>
''' Shown after 予想計算 has saved its result; 予想計算.sel holds the save mode from settei2.ini:
''' 1 only tells, 2 also closes 予想計算, 3 also closes LOTO WORKER.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "予想結果を保存しました。"
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Select Case 予想計算.sel
            Case "2"
                予想計算.Close()
            Case "3"
                Form1.Close()
        End Select
    End Sub
End Class
