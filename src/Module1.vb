Module Module1

    ''' <summary>
    ''' Opens Form4 with 空ファイル作成 and the data files given as arguments, then writes the chosen entry to standard output.
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim 画面 As New Form4()
        画面.ListBox_データファイルリスト.Items.Add("空ファイル作成")
        画面.ListBox_データファイルリスト.Items.AddRange(args)
        画面.ShowDialog()
        Console.WriteLine(画面.ListBox_データファイルリスト.SelectedItem)
    End Sub

End Module
