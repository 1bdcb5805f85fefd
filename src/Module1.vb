Module Module1

    ''' <summary>
    ''' Opens Form4 with 空ファイル作成 and the data files given as arguments, then writes the chosen entry to standard output.
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim form As New Form4()
        form.ListBox_データファイルリスト.Items.Add("空ファイル作成")
        form.ListBox_データファイルリスト.Items.AddRange(args)
        form.ShowDialog()
        Console.WriteLine(form.ListBox_データファイルリスト.SelectedItem)
    End Sub

End Module
