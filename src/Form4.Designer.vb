<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'フォームがデリートを上書きしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListBox_データファイルリスト = New System.Windows.Forms.ListBox()
        Me.Button_データファイルを読み込む = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(32, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(424, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "データファイルを選択して下さい"
        '
        'ListBox_データファイルリスト
        '
        Me.ListBox_データファイルリスト.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox_データファイルリスト.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox_データファイルリスト.FormattingEnabled = True
        Me.ListBox_データファイルリスト.ItemHeight = 16
        Me.ListBox_データファイルリスト.Location = New System.Drawing.Point(35, 57)
        Me.ListBox_データファイルリスト.Name = "ListBox_データファイルリスト"
        Me.ListBox_データファイルリスト.Size = New System.Drawing.Size(727, 324)
        Me.ListBox_データファイルリスト.TabIndex = 2
        '
        'Button_データファイルを読み込む
        '
        Me.Button_データファイルを読み込む.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_データファイルを読み込む.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_データファイルを読み込む.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_データファイルを読み込む.Location = New System.Drawing.Point(35, 410)
        Me.Button_データファイルを読み込む.Name = "Button_データファイルを読み込む"
        Me.Button_データファイルを読み込む.Size = New System.Drawing.Size(105, 36)
        Me.Button_データファイルを読み込む.TabIndex = 4
        Me.Button_データファイルを読み込む.Text = "読み込む"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumSlateBlue
        Me.ClientSize = New System.Drawing.Size(801, 479)
        Me.Controls.Add(Me.Button_データファイルを読み込む)
        Me.Controls.Add(Me.ListBox_データファイルリスト)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form4"
        Me.Text = "データファイルの選択"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents ListBox_データファイルリスト As ListBox
    Friend WithEvents Button_データファイルを読み込む As Button
End Class
