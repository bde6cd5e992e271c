''' <summary>
''' Loads per-question result marks from a text file, lists each one with its question number, and
''' shows how many of the total are ○; the button closes the form.
''' </summary>
Public Class 試験問題数学計算終了画面

    Private Sub 試験問題数学計算終了画面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '○×を読み込む（1問につき1文字）
        Dim kekka As String = ""
        Dim sr As New System.IO.StreamReader("試験問題解答.txt", System.Text.Encoding.Default)
        Do Until sr.Peek() = -1
            ' Lines are joined without separators, so every character in the file counts as one
            ' question.
            kekka = kekka + sr.ReadLine()
        Loop
        sr.Close()

        '問題ごとの○×と正解数
        Dim seikai As Integer = 0
        ' Mid is 1-based; an empty file adds no items and shows 0問中0問正解.
        For n As Integer = 1 To kekka.Length
            ListBox1.Items.Add("問題" + CStr(n) + "　" + Mid(kekka, n, 1))
            If Mid(kekka, n, 1) = "○" Then
                seikai = seikai + 1
            End If
        Next
        Label1.Text = CStr(kekka.Length) + "問中" + CStr(seikai) + "問正解"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
