''' <summary>
''' Lets the user choose a data file from the list; the form hides only when the "空ファイル作成" entry or
''' an existing file is picked, and closing it ends the program.
''' </summary>
Public Class Form4
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Button_データファイルを読み込む_Click(sender As Object, e As EventArgs) Handles Button_データファイルを読み込む.Click

        If ListBox_データファイルリスト.SelectedItem Is Nothing Then
            Exit Sub
        End If

        ' This entry skips the existence check; every other entry is treated as a file path.
        If ListBox_データファイルリスト.SelectedItem.ToString() = "空ファイル作成" Then
            Me.Visible = False
        ElseIf IO.File.Exists(ListBox_データファイルリスト.SelectedItem.ToString()) Then
            Me.Visible = False
        Else
            ' The form stays visible, so another file can be chosen.
            System.Windows.Forms.MessageBox.Show("「" + ListBox_データファイルリスト.SelectedItem.ToString() + "」 が見つかりませんでした。" & vbCrLf & "別のデータファイルを選択して下さい", "読み込みエラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Hiding the form by setting Visible to False does not raise this event.
    ''' </summary>
    Private Sub Form4_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        End    'フォームが×マークの終了ボタンで閉じられたときの処理
    End Sub

End Class
