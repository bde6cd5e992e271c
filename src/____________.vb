Public Class 試験問題画面国語四字熟語
    ''' <summary>
    ''' Read once at construction; the path 問題\四字熟語\N.txt only opens if the files there are numbered
    ''' 1 to FileCount with nothing else in the folder.
    ''' </summary>
    Dim FileCount As Integer = IO.Directory.GetFiles("問題/四字熟語").Length

    ''' <summary>
    ''' The timer decrements time, while time2 is never changed and is copied back into time for
    ''' each new question.
    ''' </summary>
    Dim time As Integer = Module1.time2
    Dim time2 As Integer = Module1.time2

    '解答を書く
    Dim RanI As Integer = 0
    Dim RanS As String

    ''' <summary>
    ''' Question counter shown in Label1 as 問題1 to 問題10; both advancing paths compare it with 11.
    ''' </summary>
    Dim i As Integer = 1

    Private Sub 試験問題画面国語四字熟語_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Button1.Focus()
    End Sub

    Private Sub 問題表示画面国語四字熟語_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Truncates the answer log, which the two advancing paths then fill with one line per
        ' question in order.
        My.Computer.FileSystem.WriteAllText("試験問題解答.txt", "", False)


        '問題数を書く
        Dim Rnd As System.Random = New System.Random()
        ' Next excludes its upper bound, hence FileCount + 1: with 20 files, numbers 1 to 20 are drawn.
        RanI = Rnd.Next(1, FileCount + 1)
        RanS = CStr(RanI)
        ' The first write overwrites the number list and later draws append to it, while
        ' 試験問題番号2.txt is overwritten every time so it keeps only the current number.
        My.Computer.FileSystem.WriteAllText("試験問題番号.txt", RanI, False)
        My.Computer.FileSystem.WriteAllText("試験問題番号.txt", vbCrLf, True)
        My.Computer.FileSystem.WriteAllText("試験問題番号2.txt", RanI, False)

        Label1.Text = "問題" & i

        'テキストファイルを読み込みオープン
        Dim sr As New System.IO.StreamReader("問題\四字熟語\" + RanS + ".txt", _
            System.Text.Encoding.Default)

        While sr.Peek() <> -1
            TextBox1.Text += sr.ReadLine + vbCrLf
        End While

        'ファイルを閉じる
        sr.Close()

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Stays "1" when the answer file has no lines; otherwise it ends as the file's last line.
        Dim kaitou As String = "1"
        Dim sr As New System.IO.StreamReader("解答\四字熟語\" + RanS + ".txt", _
            System.Text.Encoding.Default)
        '解答の書き込み
        While sr.Peek() <> -1
            kaitou = sr.ReadLine
        End While

        'ファイルを閉じる
        sr.Close()
        My.Computer.FileSystem.WriteAllText("試験問題解答.txt", kaitou & vbCrLf, True)

        'i=問題数
        i = i + 1
        ' i is 11 only after ten increments from 1, which ends the test after ten logged answers.
        If i = 11 Then
            Timer1.Enabled = False
            Dim kaitou2 As New 試験問題国語四字熟語終了画面
            kaitou2.Show()
            Me.Hide()

        Else

            time = time2

            '問題を変える
            Dim Rnd As System.Random = New System.Random()
            ' A repeat of an earlier number is possible, since nothing excludes numbers already
            ' drawn.
            RanI = Rnd.Next(1, FileCount + 1)
            RanS = CStr(RanI)
            My.Computer.FileSystem.WriteAllText("試験問題番号.txt", RanI, True)
            My.Computer.FileSystem.WriteAllText("試験問題番号.txt", vbCrLf, True)
            My.Computer.FileSystem.WriteAllText("試験問題番号2.txt", RanI, False)

            Label1.Text = "問題" & i

            'テキストボックスを空にする
            TextBox1.Text = ""


            'テキストファイルを読み込みオープン
            Dim sr2 As New System.IO.StreamReader("問題\四字熟語\" + RanS + ".txt", _
                System.Text.Encoding.Default)

            While sr2.Peek() <> -1
                TextBox1.Text += sr2.ReadLine + vbCrLf
            End While

            'ファイルを閉じる
            sr2.Close()

            Button1.Focus()

        End If
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The first tick uses the timer's prior interval; after that each tick is one second.
        Timer1.Interval = 1000
        time -= 1

        ' A timeout runs the same sequence as Button1_Click, so the skipped question still gets
        ' its answer logged.
        If time <= 0 Then
            Dim kaitou As String = "1"
            Dim sr As New System.IO.StreamReader("解答\四字熟語\" + RanS + ".txt", _
                System.Text.Encoding.Default)
            '解答の書き込み
            While sr.Peek() <> -1
                kaitou = sr.ReadLine
            End While

            'ファイルを閉じる
            sr.Close()
            My.Computer.FileSystem.WriteAllText("試験問題解答.txt", kaitou & vbCrLf, True)

            'i=問題数
            i = i + 1

            If i = 11 Then
                Timer1.Enabled = False
                Dim kaitou2 As New 試験問題国語四字熟語終了画面
                kaitou2.Show()
                Me.Hide()

            Else

                time = time2
                '問題を変える
                Dim Rnd As System.Random = New System.Random()
                RanI = Rnd.Next(1, FileCount + 1)
                RanS = CStr(RanI)
                My.Computer.FileSystem.WriteAllText("試験問題番号.txt", RanI, True)
                My.Computer.FileSystem.WriteAllText("試験問題番号.txt", vbCrLf, True)
                My.Computer.FileSystem.WriteAllText("試験問題番号2.txt", RanI, False)

                Label1.Text = "問題" & i

                'テキストボックスを空にする
                TextBox1.Text = ""


                'テキストファイルを読み込みオープン
                Dim sr2 As New System.IO.StreamReader("問題\四字熟語\" + RanS + ".txt", _
                    System.Text.Encoding.Default)

                While sr2.Peek() <> -1
                    TextBox1.Text += sr2.ReadLine + vbCrLf
                End While

                'ファイルを閉じる
                sr2.Close()

                Button1.Focus()
            End If

        End If

        ' Runs after any question change, so the label shows the restored starting time rather
        ' than zero.
        Label3.Text = time & "秒"
    End Sub

End Class
