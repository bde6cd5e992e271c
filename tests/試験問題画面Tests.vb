''' <summary>
''' xUnit tests that drive the exam screens through their buttons and timer, then check the files
''' they write and the end screens they open. Each test starts in the output folder, where the
''' relative question, answer and number files live, with the time limit at 30; Dispose closes all
''' open forms and restores the limit, so tests that set it to 1 do not affect later ones.
''' </summary>
Public Class 試験問題画面Tests
    Implements IDisposable

    Public Sub New()
        '問題データのある出力フォルダで動かす
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Module1.time2 = 30
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the forms first, because closing a form removes it from
        ' Application.OpenForms during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Module1.time2 = 30
    End Sub

    Private Shared Function 読む(path As String) As String
        ' Trim removes trailing newlines so file contents compare equal to label and list text.
        Return File.ReadAllText(path).Trim()
    End Function

    Private Shared Function 開いている(Of T As Form)() As T
        ' Single throws unless exactly one form of that type is open, which relies on Dispose
        ' having closed forms from earlier tests.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    '時間切れまでタイマーを回す
    Private Shared Sub 問題2まで待つ(label As Label)
        ' Polls for up to 5 seconds, pumping messages with DoEvents so the form's timer can fire
        ' on this thread; with time2 at 1 the label should reach 問題2 after about one second.
        Dim kigen As Date = Now.AddSeconds(5)
        Do While label.Text = "問題1" AndAlso Now < kigen
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.Equal("問題2", label.Text)
    End Sub

    '次へを十回押し、終了画面の一覧が出た問題の解答の順になっているか
    Private Shared Sub 十問で解答一覧(f As Form, button As Button, folder As String, ichiran As Func(Of ListBox))
        f.Show()
        For n As Integer = 1 To 10
            button.PerformClick()
        Next
        ' Line n of 試験問題番号.txt is taken as the number of question n+1, naming which answer file
        ' that list entry must match.
        Dim bangou() As String = File.ReadAllLines("試験問題番号.txt")
        Dim list As ListBox = ichiran()
        Assert.Equal(10, list.Items.Count)
        For n As Integer = 0 To 9
            Assert.Equal("問題" & (n + 1) & "　" & 読む("解答/" & folder & "/" & bangou(n) & ".txt"), list.Items(n))
        Next
    End Sub

    <Fact>
    Public Sub メニューの三つのボタンがそれぞれの試験問題画面を開く()
        Dim m As New 試験問題選択画面
        m.Show()
        m.Button1.PerformClick()
        m.Button2.PerformClick()
        m.Button3.PerformClick()
        ' All three screens must be open together, each on 問題1 with instruction text containing
        ' "なさい".
        Dim screens() As Form = {開いている(Of 試験問題画面数学計算)(), 開いている(Of 試験問題画面国語四字熟語)(), 開いている(Of 試験問題画面国語漢字書き)()}
        For Each s As Form In screens
            Assert.Equal("問題1", s.Controls("Label1").Text)
            Assert.Contains("なさい", s.Controls("TextBox1").Text)
        Next
    End Sub

    <Fact>
    Public Sub 数学計算_十問答えると終了画面に問題ごとの採点と正解数が出る()
        Dim f As New 試験問題画面数学計算
        f.Show()
        Dim choices() As RadioButton = {f.RadioButton1, f.RadioButton2, f.RadioButton3, f.RadioButton4}
        For n As Integer = 1 To 10
            ' The number is reread each round because the test treats the file as naming the
            ' question currently shown.
            Dim seikai As Integer = CInt(読む("解答/計算問題/" & 読む("試験問題番号2.txt") & ".txt"))
            '4問目だけ間違える
            If n = 4 Then seikai = seikai Mod 4 + 1
            choices(seikai - 1).Checked = True
            f.Button1.PerformClick()
        Next
        Assert.Equal("○○○×○○○○○○", 読む("試験問題解答.txt"))
        Dim e As 試験問題数学計算終了画面 = 開いている(Of 試験問題数学計算終了画面)()
        Assert.Equal("問題4　×", e.ListBox1.Items(3))
        Assert.Equal("10問中9問正解", e.Label1.Text)
    End Sub

    <Fact>
    Public Sub 数学計算_時間切れで今の選択を採点して次へ()
        Module1.time2 = 1
        Dim f As New 試験問題画面数学計算
        f.Show()
        Dim seikai As Integer = CInt(読む("解答/計算問題/" & 読む("試験問題番号2.txt") & ".txt"))
        ' Checks the radio button numbered as the correct answer, so the timeout should record ○.
        CType(f.Controls("RadioButton" & seikai), RadioButton).Checked = True
        問題2まで待つ(f.Label1)
        Assert.Equal("○", 読む("試験問題解答.txt"))
    End Sub

    <Fact>
    Public Sub 数学計算_一番大きい番号の問題も出る()
        ' The file count in 問題/計算問題 is treated as the highest question number.
        Dim saidai As String = CStr(Directory.GetFiles("問題/計算問題").Length)
        For k As Integer = 1 To 100
            Dim f As New 試験問題画面数学計算
            f.Show()
            f.Close()
            ' Passes as soon as a new screen picks the highest number, trying up to 100 times with
            ' short sleeps between tries.
            If 読む("試験問題番号2.txt") = saidai Then Return
            Threading.Thread.Sleep(16)
        Next
        Assert.Fail("問題" & saidai & "が一度も出ない")
    End Sub

    <Fact>
    Public Sub 四字熟語_十問で終了画面に出た問題の解答が並ぶ()
        Dim f As New 試験問題画面国語四字熟語
        十問で解答一覧(f, f.Button1, "四字熟語", Function() 開いている(Of 試験問題国語四字熟語終了画面)().ListBox1)
    End Sub

    <Fact>
    Public Sub 四字熟語_時間切れでも解答を書いて次へ()
        Module1.time2 = 1
        Dim f As New 試験問題画面国語四字熟語
        f.Show()
        問題2まで待つ(f.Label1)
        Dim bangou() As String = File.ReadAllLines("試験問題番号.txt")
        ' Nothing is typed, yet after the timeout the written answer must equal the model answer
        ' of the first question shown.
        Assert.Equal(読む("解答/四字熟語/" & bangou(0) & ".txt"), 読む("試験問題解答.txt"))
    End Sub

    <Fact>
    Public Sub 漢字書き_十問で終了画面に出た問題の解答が並ぶ()
        Dim f As New 試験問題画面国語漢字書き
        十問で解答一覧(f, f.Button1, "漢字（書き）", Function() 開いている(Of 試験問題国語漢字書き終了画面)().ListBox1)
    End Sub

End Class
