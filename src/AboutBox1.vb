''' <summary>
''' Shows the about dialog with the program title and the version from Form1.Verup; the button
''' closes it.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "LOTO WORKER" & vbCrLf & vbCrLf & "Ver. " & Form1.Verup
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
