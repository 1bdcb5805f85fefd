''' <summary>
''' Tests Form4's data-file list and load button. 起動して選ぶ runs Module1.Main, whose ShowDialog blocks,
''' so 後で queues the selection and click to run inside that modal loop, and the chosen entry is read
''' back from redirected console output. The other tests use the non-modal form from 表示した画面 and
''' check that it is still visible after the click.
''' </summary>
Public Class Form4Tests

    ''' <summary>Runs action once, after the modal loop that comes next has started.</summary>
    Private Sub 後で(action As Action)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               ' The timer is stopped before action runs, so a dialog that action
                               ' opens, whose own loop keeps pumping messages, does not get this
                               ' tick again.
                               t.Stop()
                               action()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Starts the program as Sub Main, picks entry index in the screen it opens, and returns what it wrote.</summary>
    Private Function 起動して選ぶ(args() As String, index As Integer, ByRef 一覧 As Object()) As String
        Dim 出力 As New IO.StringWriter()
        Console.SetOut(出力)
        ' VB lambdas cannot use a ByRef parameter, so the items are captured in this local and
        ' copied to 一覧 after Main returns.
        Dim 一覧の写し As Object() = Nothing
        後で(Sub()
               Dim f = Application.OpenForms.OfType(Of Form4)().Last()
               一覧の写し = f.ListBox_データファイルリスト.Items.Cast(Of Object)().ToArray()
               f.ListBox_データファイルリスト.SelectedIndex = index
               f.Button_データファイルを読み込む.PerformClick()
           End Sub)
        Module1.Main(args)
        一覧 = 一覧の写し
        ' TrimEnd drops the line break that WriteLine appends.
        Return 出力.ToString().TrimEnd()
    End Function

    Private Function 表示した画面() As Form4
        Dim f As New Form4()
        f.ListBox_データファイルリスト.Items.AddRange({"空ファイル作成", "無いファイル.dat"})
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub 起動すると空ファイル作成と引数のファイルが並び空ファイル作成を選ぶと渡される()
        Dim 一覧 As Object() = Nothing
        Assert.Equal("空ファイル作成", 起動して選ぶ({"a.dat", "b.dat"}, 0, 一覧))
        Assert.Equal(New Object() {"空ファイル作成", "a.dat", "b.dat"}, 一覧)
    End Sub

    <Fact>
    Public Sub 有るデータファイルを選ぶとそのパスが渡される()
        Dim パス = IO.Path.GetTempFileName()
        ' GetTempFileName creates the file, so the path exists, and index 1 skips the 空ファイル作成
        ' entry.
        Assert.Equal(パス, 起動して選ぶ({パス}, 1, Nothing))
    End Sub

    <Fact>
    Public Sub 選ばずに読み込むと画面は残る()
        Dim f = 表示した画面()
        f.Button_データファイルを読み込む.PerformClick()
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub 無いデータファイルを選ぶとエラーが出て画面は残る()
        Dim f = 表示した画面()
        Dim 見出し As String = Nothing
        後で(Sub()
               ' Takes the newest open form, reads its caption and closes it so the test can go
               ' on.
               Dim 箱 = Application.OpenForms.OfType(Of Form)().Last()
               見出し = 箱.Text
               箱.Close()
           End Sub)
        f.ListBox_データファイルリスト.SelectedIndex = 1
        f.Button_データファイルを読み込む.PerformClick()
        Assert.Equal("読み込みエラー", 見出し)
        Assert.True(f.Visible)
    End Sub

End Class
