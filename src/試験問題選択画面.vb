''' <summary>
''' Menu whose three buttons each create and show a new non-modal question screen, one each for
''' calculation, four-character idioms and kanji writing; clicking a button again opens another
''' copy.
''' </summary>
Public Class 試験問題選択画面

    '数学計算
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim f As New 試験問題画面数学計算
        f.Show()
    End Sub

    '四字熟語
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim f As New 試験問題画面国語四字熟語
        f.Show()
    End Sub

    '漢字（書き）
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim f As New 試験問題画面国語漢字書き
        f.Show()
    End Sub

End Class
