''' <summary>
''' Once the form loads, each line of 試験問題解答.txt, read with the system default encoding, is added to
''' the list box as 問題n plus that line, with n counting from 1; the button just closes the form.
''' </summary>
Public Class 試験問題国語四字熟語終了画面

    Private Sub 試験問題国語四字熟語終了画面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '解答を1行ずつ読み込み、問題の番号の横に表示する
        Dim n As Integer = 1
        Dim sr As New System.IO.StreamReader("試験問題解答.txt", System.Text.Encoding.Default)
        While sr.Peek() <> -1
            ListBox1.Items.Add("問題" & n & "　" & sr.ReadLine)
            n = n + 1
        End While

        'ファイルを閉じる
        sr.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
