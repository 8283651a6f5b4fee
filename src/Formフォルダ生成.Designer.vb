<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formフォルダ生成
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Formフォルダ生成))
        Me.TextBox出力フォルダ = New System.Windows.Forms.TextBox()
        Me.Button参照1 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button実行 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox前文字 = New System.Windows.Forms.TextBox()
        Me.TextBox後文字 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox数字フォーマット = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label実行説明 = New System.Windows.Forms.Label()
        Me.Label説明 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage数字 = New System.Windows.Forms.TabPage()
        Me.TabPageAZ = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxAZ種別 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox_Z = New System.Windows.Forms.ComboBox()
        Me.ComboBox_A = New System.Windows.Forms.ComboBox()
        Me.TextBox後付加AZ = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox前付加AZ = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TabPage日付 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox日付後付加 = New System.Windows.Forms.TextBox()
        Me.ComboBox日付フォーマット = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox日付前付加 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TabPage年月 = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox月2 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown年2 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox月1 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown年1 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox年月後付加 = New System.Windows.Forms.TextBox()
        Me.ComboBox年月フォーマット = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox年月前付加 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox原型ファイル = New System.Windows.Forms.ComboBox()
        Me.Button開 = New System.Windows.Forms.Button()
        Me.Button出力フォルダを開く = New System.Windows.Forms.Button()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabPage数字.SuspendLayout()
        Me.TabPageAZ.SuspendLayout()
        Me.TabPage日付.SuspendLayout()
        Me.TabPage年月.SuspendLayout()
        CType(Me.NumericUpDown年2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown年1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox出力フォルダ
        '
        Me.TextBox出力フォルダ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox出力フォルダ.Location = New System.Drawing.Point(120, 30)
        Me.TextBox出力フォルダ.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox出力フォルダ.Name = "TextBox出力フォルダ"
        Me.TextBox出力フォルダ.Size = New System.Drawing.Size(623, 27)
        Me.TextBox出力フォルダ.TabIndex = 0
        '
        'Button参照1
        '
        Me.Button参照1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button参照1.Location = New System.Drawing.Point(747, 28)
        Me.Button参照1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button参照1.Name = "Button参照1"
        Me.Button参照1.Size = New System.Drawing.Size(53, 29)
        Me.Button参照1.TabIndex = 1
        Me.Button参照1.Text = "参照"
        Me.Button参照1.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(64, 40)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(75, 27)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(160, 40)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(75, 27)
        Me.NumericUpDown2.TabIndex = 3
        Me.NumericUpDown2.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(139, 45)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 19)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "～"
        '
        'Button実行
        '
        Me.Button実行.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button実行.Location = New System.Drawing.Point(716, 216)
        Me.Button実行.Margin = New System.Windows.Forms.Padding(4)
        Me.Button実行.Name = "Button実行"
        Me.Button実行.Size = New System.Drawing.Size(85, 37)
        Me.Button実行.TabIndex = 6
        Me.Button実行.Text = "実行"
        Me.Button実行.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(118, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 19)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "数字範囲"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Teal
        Me.Label3.Location = New System.Drawing.Point(501, 20)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 19)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "数字フォーマット"
        '
        'TextBox前文字
        '
        Me.TextBox前文字.Location = New System.Drawing.Point(384, 45)
        Me.TextBox前文字.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox前文字.Name = "TextBox前文字"
        Me.TextBox前文字.Size = New System.Drawing.Size(116, 27)
        Me.TextBox前文字.TabIndex = 9
        '
        'TextBox後文字
        '
        Me.TextBox後文字.Location = New System.Drawing.Point(608, 45)
        Me.TextBox後文字.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox後文字.Name = "TextBox後文字"
        Me.TextBox後文字.Size = New System.Drawing.Size(105, 27)
        Me.TextBox後文字.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Teal
        Me.Label4.Location = New System.Drawing.Point(384, 20)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 19)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "前付加文字列"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Teal
        Me.Label5.Location = New System.Drawing.Point(608, 20)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 19)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "後付加文字列"
        '
        'ComboBox数字フォーマット
        '
        Me.ComboBox数字フォーマット.FormattingEnabled = True
        Me.ComboBox数字フォーマット.Items.AddRange(New Object() {"", "00", "000", "0000"})
        Me.ComboBox数字フォーマット.Location = New System.Drawing.Point(512, 45)
        Me.ComboBox数字フォーマット.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox数字フォーマット.Name = "ComboBox数字フォーマット"
        Me.ComboBox数字フォーマット.Size = New System.Drawing.Size(84, 27)
        Me.ComboBox数字フォーマット.TabIndex = 13
        Me.ComboBox数字フォーマット.Text = "00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Olive
        Me.Label6.Location = New System.Drawing.Point(120, 4)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(486, 19)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "作成するフォルダの指定 (エクスプローラーからフォルダパスをドラッグドロップできます)"
        '
        'Label実行説明
        '
        Me.Label実行説明.AutoSize = True
        Me.Label実行説明.Location = New System.Drawing.Point(152, 224)
        Me.Label実行説明.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label実行説明.Name = "Label実行説明"
        Me.Label実行説明.Size = New System.Drawing.Size(59, 19)
        Me.Label実行説明.TabIndex = 15
        Me.Label実行説明.Text = "　　　　　"
        Me.Label実行説明.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label説明
        '
        Me.Label説明.AutoSize = True
        Me.Label説明.ForeColor = System.Drawing.Color.Teal
        Me.Label説明.Location = New System.Drawing.Point(32, 224)
        Me.Label説明.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label説明.Name = "Label説明"
        Me.Label説明.Size = New System.Drawing.Size(109, 19)
        Me.Label説明.TabIndex = 16
        Me.Label説明.Text = "作成フォルダ名="
        Me.Label説明.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 252)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(814, 21)
        Me.ProgressBar1.TabIndex = 17
        Me.ProgressBar1.Visible = False
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage数字)
        Me.TabControl.Controls.Add(Me.TabPageAZ)
        Me.TabControl.Controls.Add(Me.TabPage日付)
        Me.TabControl.Controls.Add(Me.TabPage年月)
        Me.TabControl.Location = New System.Drawing.Point(8, 76)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(800, 130)
        Me.TabControl.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl.TabIndex = 18
        '
        'TabPage数字
        '
        Me.TabPage数字.Controls.Add(Me.TextBox後文字)
        Me.TabPage数字.Controls.Add(Me.NumericUpDown1)
        Me.TabPage数字.Controls.Add(Me.NumericUpDown2)
        Me.TabPage数字.Controls.Add(Me.Label1)
        Me.TabPage数字.Controls.Add(Me.Label2)
        Me.TabPage数字.Controls.Add(Me.ComboBox数字フォーマット)
        Me.TabPage数字.Controls.Add(Me.Label3)
        Me.TabPage数字.Controls.Add(Me.Label5)
        Me.TabPage数字.Controls.Add(Me.TextBox前文字)
        Me.TabPage数字.Controls.Add(Me.Label4)
        Me.TabPage数字.Location = New System.Drawing.Point(4, 28)
        Me.TabPage数字.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage数字.Name = "TabPage数字"
        Me.TabPage数字.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage数字.Size = New System.Drawing.Size(792, 98)
        Me.TabPage数字.TabIndex = 0
        Me.TabPage数字.Text = "数　字"
        Me.TabPage数字.UseVisualStyleBackColor = True
        '
        'TabPageAZ
        '
        Me.TabPageAZ.Controls.Add(Me.Label7)
        Me.TabPageAZ.Controls.Add(Me.ComboBoxAZ種別)
        Me.TabPageAZ.Controls.Add(Me.Label16)
        Me.TabPageAZ.Controls.Add(Me.ComboBox_Z)
        Me.TabPageAZ.Controls.Add(Me.ComboBox_A)
        Me.TabPageAZ.Controls.Add(Me.TextBox後付加AZ)
        Me.TabPageAZ.Controls.Add(Me.Label13)
        Me.TabPageAZ.Controls.Add(Me.Label14)
        Me.TabPageAZ.Controls.Add(Me.TextBox前付加AZ)
        Me.TabPageAZ.Controls.Add(Me.Label15)
        Me.TabPageAZ.Location = New System.Drawing.Point(4, 28)
        Me.TabPageAZ.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPageAZ.Name = "TabPageAZ"
        Me.TabPageAZ.Size = New System.Drawing.Size(792, 98)
        Me.TabPageAZ.TabIndex = 2
        Me.TabPageAZ.Text = "A - Z"
        Me.TabPageAZ.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Teal
        Me.Label7.Location = New System.Drawing.Point(106, 19)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 19)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "文字範囲"
        '
        'ComboBoxAZ種別
        '
        Me.ComboBoxAZ種別.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBoxAZ種別.FormattingEnabled = True
        Me.ComboBoxAZ種別.Items.AddRange(New Object() {"ABC", "abc", "ＡＢＣ", "ａｂｃ"})
        Me.ComboBoxAZ種別.Location = New System.Drawing.Point(488, 48)
        Me.ComboBoxAZ種別.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxAZ種別.Name = "ComboBoxAZ種別"
        Me.ComboBoxAZ種別.Size = New System.Drawing.Size(84, 27)
        Me.ComboBoxAZ種別.TabIndex = 23
        Me.ComboBoxAZ種別.Text = "ABC"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(128, 49)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 19)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "～"
        '
        'ComboBox_Z
        '
        Me.ComboBox_Z.FormattingEnabled = True
        Me.ComboBox_Z.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.ComboBox_Z.Location = New System.Drawing.Point(160, 44)
        Me.ComboBox_Z.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox_Z.MaxDropDownItems = 26
        Me.ComboBox_Z.Name = "ComboBox_Z"
        Me.ComboBox_Z.Size = New System.Drawing.Size(52, 27)
        Me.ComboBox_Z.TabIndex = 21
        Me.ComboBox_Z.Text = "Z"
        '
        'ComboBox_A
        '
        Me.ComboBox_A.FormattingEnabled = True
        Me.ComboBox_A.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.ComboBox_A.Location = New System.Drawing.Point(64, 44)
        Me.ComboBox_A.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox_A.MaxDropDownItems = 26
        Me.ComboBox_A.Name = "ComboBox_A"
        Me.ComboBox_A.Size = New System.Drawing.Size(52, 27)
        Me.ComboBox_A.TabIndex = 20
        Me.ComboBox_A.Text = "A"
        '
        'TextBox後付加AZ
        '
        Me.TextBox後付加AZ.Location = New System.Drawing.Point(584, 48)
        Me.TextBox後付加AZ.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox後付加AZ.Name = "TextBox後付加AZ"
        Me.TextBox後付加AZ.Size = New System.Drawing.Size(105, 27)
        Me.TextBox後付加AZ.TabIndex = 16
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Teal
        Me.Label13.Location = New System.Drawing.Point(499, 25)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 19)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "種別"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Teal
        Me.Label14.Location = New System.Drawing.Point(584, 25)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 19)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "後付加文字列"
        '
        'TextBox前付加AZ
        '
        Me.TextBox前付加AZ.Location = New System.Drawing.Point(360, 48)
        Me.TextBox前付加AZ.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox前付加AZ.Name = "TextBox前付加AZ"
        Me.TextBox前付加AZ.Size = New System.Drawing.Size(116, 27)
        Me.TextBox前付加AZ.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Teal
        Me.Label15.Location = New System.Drawing.Point(360, 25)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 19)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "前付加文字列"
        '
        'TabPage日付
        '
        Me.TabPage日付.Controls.Add(Me.Label12)
        Me.TabPage日付.Controls.Add(Me.TextBox日付後付加)
        Me.TabPage日付.Controls.Add(Me.ComboBox日付フォーマット)
        Me.TabPage日付.Controls.Add(Me.Label9)
        Me.TabPage日付.Controls.Add(Me.Label10)
        Me.TabPage日付.Controls.Add(Me.TextBox日付前付加)
        Me.TabPage日付.Controls.Add(Me.Label11)
        Me.TabPage日付.Controls.Add(Me.Label8)
        Me.TabPage日付.Controls.Add(Me.DateTimePicker2)
        Me.TabPage日付.Controls.Add(Me.DateTimePicker1)
        Me.TabPage日付.Location = New System.Drawing.Point(4, 28)
        Me.TabPage日付.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage日付.Name = "TabPage日付"
        Me.TabPage日付.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage日付.Size = New System.Drawing.Size(792, 98)
        Me.TabPage日付.TabIndex = 1
        Me.TabPage日付.Text = "日 付"
        Me.TabPage日付.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Teal
        Me.Label12.Location = New System.Drawing.Point(136, 18)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 19)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "日付範囲"
        '
        'TextBox日付後付加
        '
        Me.TextBox日付後付加.Location = New System.Drawing.Point(664, 48)
        Me.TextBox日付後付加.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox日付後付加.Name = "TextBox日付後付加"
        Me.TextBox日付後付加.Size = New System.Drawing.Size(105, 27)
        Me.TextBox日付後付加.TabIndex = 16
        '
        'ComboBox日付フォーマット
        '
        Me.ComboBox日付フォーマット.FormattingEnabled = True
        Me.ComboBox日付フォーマット.Items.AddRange(New Object() {"yyyy_MM_dd", "yyyy_M_d", "yy_MM_dd", "yy_M_d", "yyyy-MM-dd", "yyyy-M-d", "yy-MM-dd", "yy-M-d", "和暦yy_MM_dd", "和暦yy_M_d", "和暦yy-MM_dd", "和暦yy-M-dd", "和暦年号yy年MM月dd日", "和暦年号yy年M月d日(曜日)"})
        Me.ComboBox日付フォーマット.Location = New System.Drawing.Point(483, 48)
        Me.ComboBox日付フォーマット.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox日付フォーマット.MaxDropDownItems = 20
        Me.ComboBox日付フォーマット.Name = "ComboBox日付フォーマット"
        Me.ComboBox日付フォーマット.Size = New System.Drawing.Size(180, 27)
        Me.ComboBox日付フォーマット.TabIndex = 19
        Me.ComboBox日付フォーマット.Text = "yyyy_MM_dd"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Teal
        Me.Label9.Location = New System.Drawing.Point(515, 18)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 19)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "日付フォーマット"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Teal
        Me.Label10.Location = New System.Drawing.Point(664, 18)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 19)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "後付加文字列"
        '
        'TextBox日付前付加
        '
        Me.TextBox日付前付加.Location = New System.Drawing.Point(365, 48)
        Me.TextBox日付前付加.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox日付前付加.Name = "TextBox日付前付加"
        Me.TextBox日付前付加.Size = New System.Drawing.Size(116, 27)
        Me.TextBox日付前付加.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Teal
        Me.Label11.Location = New System.Drawing.Point(365, 18)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 19)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "前付加文字列"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(168, 53)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 19)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "～"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(200, 48)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(148, 27)
        Me.DateTimePicker2.TabIndex = 1
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(8, 48)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(148, 27)
        Me.DateTimePicker1.TabIndex = 0
        '
        'TabPage年月
        '
        Me.TabPage年月.Controls.Add(Me.Label21)
        Me.TabPage年月.Controls.Add(Me.Label20)
        Me.TabPage年月.Controls.Add(Me.ComboBox月2)
        Me.TabPage年月.Controls.Add(Me.NumericUpDown年2)
        Me.TabPage年月.Controls.Add(Me.ComboBox月1)
        Me.TabPage年月.Controls.Add(Me.NumericUpDown年1)
        Me.TabPage年月.Controls.Add(Me.TextBox年月後付加)
        Me.TabPage年月.Controls.Add(Me.ComboBox年月フォーマット)
        Me.TabPage年月.Controls.Add(Me.Label17)
        Me.TabPage年月.Controls.Add(Me.Label18)
        Me.TabPage年月.Controls.Add(Me.TextBox年月前付加)
        Me.TabPage年月.Controls.Add(Me.Label19)
        Me.TabPage年月.Location = New System.Drawing.Point(4, 28)
        Me.TabPage年月.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage年月.Name = "TabPage年月"
        Me.TabPage年月.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage年月.Size = New System.Drawing.Size(792, 98)
        Me.TabPage年月.TabIndex = 3
        Me.TabPage年月.Text = "年　月"
        Me.TabPage年月.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Teal
        Me.Label21.Location = New System.Drawing.Point(144, 20)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 19)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "年月範囲"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(170, 53)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 19)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "～"
        '
        'ComboBox月2
        '
        Me.ComboBox月2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox月2.FormattingEnabled = True
        Me.ComboBox月2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.ComboBox月2.Location = New System.Drawing.Point(288, 48)
        Me.ComboBox月2.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox月2.MaxDropDownItems = 12
        Me.ComboBox月2.Name = "ComboBox月2"
        Me.ComboBox月2.Size = New System.Drawing.Size(63, 27)
        Me.ComboBox月2.TabIndex = 29
        '
        'NumericUpDown年2
        '
        Me.NumericUpDown年2.Location = New System.Drawing.Point(202, 48)
        Me.NumericUpDown年2.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown年2.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown年2.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.NumericUpDown年2.Name = "NumericUpDown年2"
        Me.NumericUpDown年2.Size = New System.Drawing.Size(85, 27)
        Me.NumericUpDown年2.TabIndex = 28
        Me.NumericUpDown年2.Value = New Decimal(New Integer() {2009, 0, 0, 0})
        '
        'ComboBox月1
        '
        Me.ComboBox月1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox月1.FormattingEnabled = True
        Me.ComboBox月1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.ComboBox月1.Location = New System.Drawing.Point(106, 48)
        Me.ComboBox月1.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox月1.MaxDropDownItems = 12
        Me.ComboBox月1.Name = "ComboBox月1"
        Me.ComboBox月1.Size = New System.Drawing.Size(63, 27)
        Me.ComboBox月1.TabIndex = 27
        '
        'NumericUpDown年1
        '
        Me.NumericUpDown年1.Location = New System.Drawing.Point(21, 48)
        Me.NumericUpDown年1.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown年1.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDown年1.Minimum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.NumericUpDown年1.Name = "NumericUpDown年1"
        Me.NumericUpDown年1.Size = New System.Drawing.Size(85, 27)
        Me.NumericUpDown年1.TabIndex = 26
        Me.NumericUpDown年1.Value = New Decimal(New Integer() {2009, 0, 0, 0})
        '
        'TextBox年月後付加
        '
        Me.TextBox年月後付加.Location = New System.Drawing.Point(672, 48)
        Me.TextBox年月後付加.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox年月後付加.Name = "TextBox年月後付加"
        Me.TextBox年月後付加.Size = New System.Drawing.Size(105, 27)
        Me.TextBox年月後付加.TabIndex = 22
        '
        'ComboBox年月フォーマット
        '
        Me.ComboBox年月フォーマット.FormattingEnabled = True
        Me.ComboBox年月フォーマット.Items.AddRange(New Object() {"yyyy_MM", "yyyy_M", "yy_MM", "yy_M", "yyyy-MM", "yyyy-M", "yy-MM", "yy-M", "和暦yy_MM", "和暦yy_M", "和暦yy-MM", "和暦yy-M", "和暦年号yy年MM月", "和暦年号yy年M月"})
        Me.ComboBox年月フォーマット.Location = New System.Drawing.Point(491, 48)
        Me.ComboBox年月フォーマット.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox年月フォーマット.MaxDropDownItems = 20
        Me.ComboBox年月フォーマット.Name = "ComboBox年月フォーマット"
        Me.ComboBox年月フォーマット.Size = New System.Drawing.Size(180, 27)
        Me.ComboBox年月フォーマット.TabIndex = 25
        Me.ComboBox年月フォーマット.Text = "yyyy_MM"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Teal
        Me.Label17.Location = New System.Drawing.Point(523, 20)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(102, 19)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "年月フォーマット"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Teal
        Me.Label18.Location = New System.Drawing.Point(672, 20)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 19)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "後付加文字列"
        '
        'TextBox年月前付加
        '
        Me.TextBox年月前付加.Location = New System.Drawing.Point(373, 48)
        Me.TextBox年月前付加.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox年月前付加.Name = "TextBox年月前付加"
        Me.TextBox年月前付加.Size = New System.Drawing.Size(116, 27)
        Me.TextBox年月前付加.TabIndex = 21
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Teal
        Me.Label19.Location = New System.Drawing.Point(373, 20)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 19)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "前付加文字列"
        '
        'ComboBox原型ファイル
        '
        Me.ComboBox原型ファイル.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox原型ファイル.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox原型ファイル.FormattingEnabled = True
        Me.ComboBox原型ファイル.Location = New System.Drawing.Point(528, 220)
        Me.ComboBox原型ファイル.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox原型ファイル.Name = "ComboBox原型ファイル"
        Me.ComboBox原型ファイル.Size = New System.Drawing.Size(180, 27)
        Me.ComboBox原型ファイル.TabIndex = 19
        '
        'Button開
        '
        Me.Button開.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button開.Location = New System.Drawing.Point(488, 220)
        Me.Button開.Margin = New System.Windows.Forms.Padding(4)
        Me.Button開.Name = "Button開"
        Me.Button開.Size = New System.Drawing.Size(37, 29)
        Me.Button開.TabIndex = 20
        Me.Button開.Text = "開"
        Me.Button開.UseVisualStyleBackColor = True
        Me.Button開.Visible = False
        '
        'Button出力フォルダを開く
        '
        Me.Button出力フォルダを開く.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button出力フォルダを開く.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button出力フォルダを開く.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button出力フォルダを開く.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button出力フォルダを開く.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button出力フォルダを開く.ForeColor = System.Drawing.Color.Blue
        Me.Button出力フォルダを開く.Location = New System.Drawing.Point(8, 28)
        Me.Button出力フォルダを開く.Margin = New System.Windows.Forms.Padding(4)
        Me.Button出力フォルダを開く.Name = "Button出力フォルダを開く"
        Me.Button出力フォルダを開く.Size = New System.Drawing.Size(112, 29)
        Me.Button出力フォルダを開く.TabIndex = 21
        Me.Button出力フォルダを開く.Text = "作成する場所:"
        Me.Button出力フォルダを開く.UseVisualStyleBackColor = True
        '
        'Formフォルダ生成
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(814, 273)
        Me.Controls.Add(Me.Button出力フォルダを開く)
        Me.Controls.Add(Me.Button開)
        Me.Controls.Add(Me.ComboBox原型ファイル)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label説明)
        Me.Controls.Add(Me.Label実行説明)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button実行)
        Me.Controls.Add(Me.Button参照1)
        Me.Controls.Add(Me.TextBox出力フォルダ)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(746, 264)
        Me.Name = "Formフォルダ生成"
        Me.Text = "連番フォルダ生成"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabPage数字.ResumeLayout(False)
        Me.TabPage数字.PerformLayout()
        Me.TabPageAZ.ResumeLayout(False)
        Me.TabPageAZ.PerformLayout()
        Me.TabPage日付.ResumeLayout(False)
        Me.TabPage日付.PerformLayout()
        Me.TabPage年月.ResumeLayout(False)
        Me.TabPage年月.PerformLayout()
        CType(Me.NumericUpDown年2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown年1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox出力フォルダ As System.Windows.Forms.TextBox
    Friend WithEvents Button参照1 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button実行 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox前文字 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox後文字 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox数字フォーマット As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label実行説明 As System.Windows.Forms.Label
    Friend WithEvents Label説明 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage数字 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage日付 As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox日付後付加 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox日付フォーマット As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox日付前付加 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabPageAZ As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox_Z As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_A As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox後付加AZ As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox前付加AZ As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAZ種別 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox原型ファイル As System.Windows.Forms.ComboBox
    Friend WithEvents Button開 As System.Windows.Forms.Button
    Friend WithEvents Button出力フォルダを開く As System.Windows.Forms.Button
    Friend WithEvents TabPage年月 As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox年月後付加 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox年月フォーマット As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox年月前付加 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox月2 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown年2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox月1 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown年1 As System.Windows.Forms.NumericUpDown

End Class
