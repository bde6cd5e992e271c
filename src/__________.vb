' Runs a ten-question timed multiple-choice quiz. Each question number is drawn at random, its
' text comes from the 問題 folder and its four choices from the 選択肢 folder. Pressing Button1, or
' letting Timer1 count the time down to zero, scores the checked choice against the matching 解答
' file and appends ○ or × to 試験問題解答.txt. Both paths share i, RanS and time, then load the next
' question or, after the tenth, stop the timer and show 試験問題数学計算終了画面.
Option Explicit On
Public Class 試験問題画面数学計算
    ''' <summary>
    ''' 1-based number of the question on screen; it reaches 11 only as the end screen opens.
    ''' </summary>
    Dim i As Integer = 1
    ''' <summary>
    ''' Seconds left for the current question; time2 keeps the starting value to reset it after each
    ''' answer.
    ''' </summary>
    Dim time As Integer = Module1.time2
    Dim time2 As Integer = Module1.time2
    Dim RanI As Integer = 0
    Dim RanS As String
    ''' <summary>
    ''' Counted once when the form is created; the random pick relies on the question files being
    ''' named 1.txt up to this count.
    ''' </summary>
    Dim FileCount As Integer = System.IO.Directory.GetFiles("問題/計算問題").Length

    Private Sub 試験問題画面数学計算_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RadioButton1.Focus()
    End Sub

    Private Sub 問題表示画面数学計算_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Empties the result file so this run's ○/× marks start fresh.
        My.Computer.FileSystem.WriteAllText("試験問題解答.txt", "", False)
        Dim RanNumber As New System.Random
        ' Next excludes its upper bound, hence FileCount + 1: with 20 files the number is 1 to 20. The
        ' question, choices and answer files all share that number as their name.
        RanI = RanNumber.Next(1, FileCount + 1)
        RanS = CStr(RanI)
        ' This overwrite starts a list that later answers append to, one number per line;
        ' 試験問題番号2.txt holds only the current number.
        My.Computer.FileSystem.WriteAllText("試験問題番号.txt", RanI, False)
        My.Computer.FileSystem.WriteAllText("試験問題番号.txt", vbCrLf, True)
        My.Computer.FileSystem.WriteAllText("試験問題番号2.txt", RanI, False)

        Label1.Text = "問題" + CStr(i)
        Dim sr1 As New System.IO.StreamReader("問題\計算問題\" + RanS + ".txt", System.Text.Encoding.Default)
        ' Each line of the question file is added with a line break, so multi-line questions keep
        ' their layout.
        Do Until sr1.Peek() = -1
            TextBox1.Text = TextBox1.Text + sr1.ReadLine() + vbCrLf
        Loop
        sr1.Close()

        Dim sr2 As New System.IO.StreamReader("選択肢\計算問題\" + RanS + ".txt", System.Text.Encoding.Default)
        ' Choices are read in groups of four lines; if the file holds more, the last group wins.
        Do Until sr2.Peek() = -1
            RadioButton1.Text = sr2.ReadLine()
            RadioButton2.Text = sr2.ReadLine()
            RadioButton3.Text = sr2.ReadLine()
            RadioButton4.Text = sr2.ReadLine()
        Loop
        sr2.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both start as "1", so an empty answer file or no checked button is treated as choice 1.
        Dim Kotae As String = 1
        Dim kotaetext As String = 1
        Dim sr3 As New System.IO.StreamReader("解答\計算問題\" + RanS + ".txt", System.Text.Encoding.Default)
        Do Until sr3.Peek() = -1
            ' Only the answer file's last line is kept.
            Kotae = sr3.ReadLine
        Loop
        sr3.Close()
        If RadioButton1.Checked Then
            kotaetext = 1
        ElseIf RadioButton2.Checked Then
            kotaetext = 2
        ElseIf RadioButton3.Checked Then
            kotaetext = 3
        ElseIf RadioButton4.Checked Then
            kotaetext = 4
        End If

        ' A string comparison, so the answer line must read exactly "1" to "4", e.g. "3" matches
        ' RadioButton3.
        If Kotae = kotaetext Then
            My.Computer.FileSystem.WriteAllText("試験問題解答.txt", "○", True)
        Else
            My.Computer.FileSystem.WriteAllText("試験問題解答.txt", "×", True)
        End If
        i = i + 1

        ' After the tenth answer i becomes 11 and the quiz ends.
        If i = 11 Then
            Timer1.Enabled = False
            Dim f As New 試験問題数学計算終了画面
            f.Show()
            Me.Hide()
        Else
            ' Gives the next question a full countdown.
            time = time2
            Dim RanNumber As New System.Random
            ' Picks are independent, so the same question can appear more than once.
            RanI = RanNumber.Next(1, FileCount + 1)
            RanS = CStr(RanI)
            My.Computer.FileSystem.WriteAllText("試験問題番号.txt", RanI, True)
            My.Computer.FileSystem.WriteAllText("試験問題番号.txt", vbCrLf, True)
            My.Computer.FileSystem.WriteAllText("試験問題番号2.txt", RanI, False)

            TextBox1.Text = ""
            Label1.Text = "問題" + CStr(i)
            Dim sr1 As New System.IO.StreamReader("問題\計算問題\" + RanS + ".txt", System.Text.Encoding.Default)
            Do Until sr1.Peek() = -1
                TextBox1.Text = TextBox1.Text + sr1.ReadLine() + vbCrLf
            Loop
            sr1.Close()
            Dim sr2 As New System.IO.StreamReader("選択肢\計算問題\" + RanS + ".txt", System.Text.Encoding.Default)
            Do Until sr2.Peek() = -1
                RadioButton1.Text = sr2.ReadLine()
                RadioButton2.Text = sr2.ReadLine()
                RadioButton3.Text = sr2.ReadLine()
                RadioButton4.Text = sr2.ReadLine()
            Loop
            sr2.Close()
            ' Puts focus back on the first choice, as the Activated handler does.
            RadioButton1.Focus()
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The first tick fires at the designer interval; from then on each tick is one second.
        Timer1.Interval = 1000
        time = time - 1
        ' On timeout the current selection is scored exactly as a Button1 click would be.
        If time <= 0 Then
            Dim Kotae As String = 1
            Dim kotaetext As String = 1
            Dim sr3 As New System.IO.StreamReader("解答\計算問題\" + RanS + ".txt", System.Text.Encoding.Default)
            Do Until sr3.Peek() = -1
                Kotae = sr3.ReadLine
            Loop
            sr3.Close()
            If RadioButton1.Checked Then
                kotaetext = 1
            ElseIf RadioButton2.Checked Then
                kotaetext = 2
            ElseIf RadioButton3.Checked Then
                kotaetext = 3
            ElseIf RadioButton4.Checked Then
                kotaetext = 4
            End If
            If Kotae = kotaetext Then
                My.Computer.FileSystem.WriteAllText("試験問題解答.txt", "○", True)
            Else
                My.Computer.FileSystem.WriteAllText("試験問題解答.txt", "×", True)
            End If

            i = i + 1

            If i = 11 Then
                Timer1.Enabled = False
                Dim f As New 試験問題数学計算終了画面
                f.Show()
                Me.Hide()
            Else
                time = time2
                Dim RanNumber As New System.Random
                RanI = RanNumber.Next(1, FileCount + 1)
                RanS = CStr(RanI)
                My.Computer.FileSystem.WriteAllText("試験問題番号.txt", RanI, True)
                My.Computer.FileSystem.WriteAllText("試験問題番号.txt", vbCrLf, True)
                My.Computer.FileSystem.WriteAllText("試験問題番号2.txt", RanI, False)
                TextBox1.Text = ""
                Label1.Text = "問題" + CStr(i)
                Dim sr1 As New System.IO.StreamReader("問題\計算問題\" + RanS + ".txt", System.Text.Encoding.Default)
                Do Until sr1.Peek() = -1
                    TextBox1.Text = TextBox1.Text + sr1.ReadLine() + vbCrLf
                Loop
                sr1.Close()
                Dim sr2 As New System.IO.StreamReader("選択肢\計算問題\" + RanS + ".txt", System.Text.Encoding.Default)
                Do Until sr2.Peek() = -1
                    RadioButton1.Text = sr2.ReadLine()
                    RadioButton2.Text = sr2.ReadLine()
                    RadioButton3.Text = sr2.ReadLine()
                    RadioButton4.Text = sr2.ReadLine()
                Loop
                sr2.Close()
                RadioButton1.Focus()
            End If

        End If
        ' After a timeout this already shows the reset time for the next question.
        Label3.Text = CStr(time) + "秒"
    End Sub

End Class
