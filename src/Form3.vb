Imports System.IO

''' <summary>
''' 終了設定: edits data\settei2.ini, the four lines that 予想計算 reads when a run completes:
''' save mode (0 off, 1 to 3 save), output folder, overwrite option (1 keeps old files) and order
''' (1 ascending, 2 descending).
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s() As String = {"0", Form1.GetAppPath(), "1", "0"}
        If File.Exists(Form1.ini2) Then s = File.ReadAllLines(Form1.ini2, System.Text.Encoding.GetEncoding(65001))
        ComboBox1.SelectedIndex = s(0)
        TextBox1.Text = s(1)
        CheckBox1.Checked = s(2).Split(","c)(0) = "1"
        ComboBox2.SelectedIndex = s(3)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Directory.CreateDirectory(Path.GetDirectoryName(Form1.ini2))
        File.WriteAllLines(Form1.ini2, New String() {ComboBox1.SelectedIndex, TextBox1.Text, If(CheckBox1.Checked, "1", "0"), _
                                                     ComboBox2.SelectedIndex}, System.Text.Encoding.GetEncoding(65001))
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
