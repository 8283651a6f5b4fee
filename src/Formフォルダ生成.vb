' Creates a series of folders, or copies of a template file, in a chosen output folder, naming
' each one from a number range, a letter range, a day range or a month range. The selected tab
' picks the range kind, and every input change calls 実行説明表示 to preview the first and last name.
' Button実行 dispatches on the same tab index to a loop that builds each name with the matching
' GetFolderName function and hands it to MakeFolder, stopping at the first failure. The template
' combo box sets the shared fields ファイル作成モード, 原紙パスファイル名 and 拡張子, which MakeFolder and the name
' builders read, switching between directory creation and file copying. The template list comes
' from an "original" folder under the startup path, read once at load.
Imports System.IO
Imports System.ComponentModel
Imports System.Globalization

Public Class Formフォルダ生成

    ''' <summary>
    ''' フォームロード時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Formフォルダ生成_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '日付の初期状態を設定
        DateTimePicker1.Value = Today
        ' The end date is six days after the start, so the default day range produces seven names.
        DateTimePicker2.Value = DateTimePicker1.Value.AddDays(6)
        NumericUpDown年1.Value = Today.Year
        ' Today plus eleven months makes the default month range twelve months inclusive, e.g.
        ' starting in month 3 ends in month 2 of the next year.
        Dim 終了年月 As Date = Today.AddMonths(11)
        NumericUpDown年2.Value = 終了年月.Year
        ' The month boxes hold the month number as text, which the 年月 code concatenates into a
        ' date string.
        ComboBox月1.Text = Today.Month
        ComboBox月2.Text = 終了年月.Month
        '原型ファイルリストを作成
        原型ファイルリスト作成()
        '実行説明表示
        実行説明表示()
    End Sub

    ''' <summary>
    ''' 処理対象フォルダ選択
    ''' </summary>
    Private Sub Button参照1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button参照1.Click
        With FolderBrowserDialog1
            .Description = "処理対象フォルダを指定してください。"
            ' Browsing starts at the current output folder. The text is overwritten with
            ' SelectedPath whatever the dialog result, so after a cancel it keeps the path set
            ' here.
            .SelectedPath = Me.TextBox出力フォルダ.Text
            .ShowDialog()
            Me.TextBox出力フォルダ.Text = .SelectedPath
        End With
    End Sub

    ''' <summary>
    ''' フォルダ名をドラッグした際の処理
    ''' </summary>
    Private Sub Formフォルダ生成_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        ' Only the first dropped path is used. A dropped file rather than a folder shows an error
        ' with that path as the caption.
        Dim FilePathName As String() = e.Data.GetData(DataFormats.FileDrop, False)
        If FilePathName.Length > 0 Then
            Dim FilePath As String = FilePathName(0)
            If Directory.Exists(FilePath) Then
                TextBox出力フォルダ.Text = FilePath
            Else
                MessageBox.Show("フォルダ名を指定してください", FilePath, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' フォルダドラッグ
    ''' </summary>
    Private Sub Formフォルダ生成_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        Call Me.EffectSet(e)
    End Sub

    ''' <summary>
    ''' ドラッグアンドドロップ時
    ''' </summary>
    Public Sub EffectSet(ByVal e As System.Windows.Forms.DragEventArgs)
        ' Only file-drop data is accepted, which lets DragDrop read FileDrop data without checking
        ' for it again.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

#Region "実行説明表示"
#Region "数値処理"
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Call 実行説明表示()
    End Sub
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        Call 実行説明表示()
    End Sub
    Private Sub TextBox前文字_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox前文字.TextChanged
        Call 実行説明表示()
    End Sub
    Private Sub TextBox後文字_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox後文字.TextChanged
        Call 実行説明表示()
    End Sub
    Private Sub ComboBox数字フォーマット_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox数字フォーマット.SelectedIndexChanged
        Call 実行説明表示()
    End Sub
#End Region
#Region "日付処理"
    Private Sub TextBox日付後付加_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox日付後付加.TextChanged
        Call 実行説明表示()
    End Sub
    Private Sub ComboBox日付フォーマット_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox日付フォーマット.TextChanged
        Call 実行説明表示()
    End Sub
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Call 実行説明表示()
    End Sub
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        Call 実行説明表示()
    End Sub
    Private Sub TextBox日付前付加_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox日付前付加.TextChanged
        Call 実行説明表示()
    End Sub
#End Region
#Region "A-Z処理"
    Private Sub ComboBox_A_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_A.SelectedIndexChanged
        Call 実行説明表示()
    End Sub
    Private Sub ComboBox_Z_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Z.SelectedIndexChanged
        Call 実行説明表示()
    End Sub
    Private Sub TextBox前付加AZ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox前付加AZ.TextChanged
        Call 実行説明表示()
    End Sub
    Private Sub ComboBoxAZ種別_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAZ種別.SelectedIndexChanged
        Call 実行説明表示()
    End Sub
    Private Sub TextBox後付加AZ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox後付加AZ.TextChanged
        Call 実行説明表示()
    End Sub
#End Region
#End Region

    Private Sub TextBox出力フォルダ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox出力フォルダ.TextChanged
        ' Any change to the output folder text shows the button that opens it. Nothing in this
        ' form hides it again.
        Me.Button出力フォルダを開く.Visible = True
    End Sub
#Region "年月処理"
    Private Sub NumericUpDown年1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown年1.ValueChanged
        Call 実行説明表示()
    End Sub
    Private Sub ComboBox月1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox月1.SelectedIndexChanged
        Call 実行説明表示()
    End Sub
    Private Sub NumericUpDown年2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown年2.ValueChanged
        Call 実行説明表示()
    End Sub
    Private Sub ComboBox月2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox月2.SelectedIndexChanged
        Call 実行説明表示()
    End Sub
    Private Sub TextBox年月前付加_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox年月前付加.TextChanged
        Call 実行説明表示()
    End Sub
    Private Sub TextBox年月後付加_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox年月後付加.TextChanged
        Call 実行説明表示()
    End Sub
    Private Sub ComboBox年月フォーマット_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox年月フォーマット.TextChanged
        Call 実行説明表示()
    End Sub
#End Region

    ''' <summary>
    ''' 項目値入力後作成される内容の表示
    ''' </summary>
    Private Sub 実行説明表示()
        ' The tab indexes 0 to 3 match the dispatch in Button実行_Click, so the preview shows
        ' exactly the first and last names a run would create.
        Select Case Me.TabControl.SelectedIndex
            Case 0
                Label実行説明.Text = Me.GetFolderName(NumericUpDown1.Value) _
                      & " ～ " & Me.GetFolderName(NumericUpDown2.Value)
            Case 1
                Label実行説明.Text = Me.GetFolderNameA_Z(ComboBox_A.Text) _
                      & " ～ " & Me.GetFolderNameA_Z(ComboBox_Z.Text)
            Case 2
                Label実行説明.Text = Me.GetFolderName日付(DateTimePicker1.Value) _
                      & " ～ " & Me.GetFolderName日付(DateTimePicker2.Value)
            Case 3
                Label実行説明.Text = Me.GetFolderName年月(NumericUpDown年1.Value, ComboBox月1.Text) _
                      & " ～ " & Me.GetFolderName年月(NumericUpDown年2.Value, ComboBox月2.Text)
        End Select
    End Sub

    ''' <summary>
    ''' フォルダ作成時の名称取得
    ''' </summary>
    Private Function GetFolderName(ByVal i As Integer) As String
        ' The number format is the combo box text, e.g. "000" turns 7 into "007". The extension is
        ' appended last, so in file mode the suffix text comes before it.
        Dim fmt As String = Me.ComboBox数字フォーマット.Text
        Return Me.TextBox前文字.Text & Format(i, fmt) & Me.TextBox後文字.Text & Me.拡張子
    End Function
    Private Function GetFolderNameA_Z(ByVal AZ As String) As String
        '種別ごとの処理
        Dim str As String = AZ
        ' Any other type text leaves the character as typed. The full-width cases widen first and
        ' then set case, e.g. "b" with "ＡＢＣ" gives "Ｂ".
        Select Case ComboBoxAZ種別.Text
            Case "ABC"
                str = AZ.ToUpper
            Case "abc"
                str = AZ.ToLower
            Case "ＡＢＣ"
                str = StrConv(AZ, VbStrConv.Wide).ToUpper
            Case "ａｂｃ"
                str = StrConv(AZ, VbStrConv.Wide).ToLower
        End Select
        '文字列連結
        Return Me.TextBox前付加AZ.Text & str & Me.TextBox後付加AZ.Text & Me.拡張子
    End Function
    Private Function GetFolderName日付(ByVal ymd As Date) As String
        ' The date part goes through 日付toString, so the format box also accepts 曜日, 年号 and a
        ' leading 和暦.
        Return Me.TextBox日付前付加.Text & Me.日付toString(ymd, Me.ComboBox日付フォーマット.Text) _
               & Me.TextBox日付後付加.Text & Me.拡張子
    End Function
    Private Function GetFolderName年月(ByVal 年 As Integer, ByVal 月 As String) As String
        ' The day is fixed at 1, so only the year and month can affect the formatted name.
        Dim ym As Date = 年 & "/" & 月 & "/01"
        Return Me.TextBox年月前付加.Text & Me.日付toString(ym, Me.ComboBox年月フォーマット.Text) _
               & Me.TextBox年月後付加.Text & Me.拡張子
    End Function

    ''' <summary>
    ''' 実行ボタンクリック時の処理
    ''' </summary>
    Private Sub Button実行_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button実行.Click
        ' An empty output folder would make Path.Combine produce relative paths, so the run is
        ' refused and focus moves to the box.
        If TextBox出力フォルダ.Text = "" Then
            MsgBox("生成フォルダを指定してください")
            TextBox出力フォルダ.Select()
            Return
        End If
        ' The bar is shown only while a run is in progress. The loops run on the UI thread.
        ProgressBar1.Show()
        Select Case Me.TabControl.SelectedIndex
            Case 0      '数字
                Call 数値指定時実行()
            Case 1      'A-Z
                Call AZ指定時実行()
            Case 2      '日付
                Call 日付指定時実行()
            Case 3      '年月
                Call 年月指定時実行()
        End Select
        ProgressBar1.Hide()
    End Sub
    Private Sub 数値指定時実行()
        With ProgressBar1
            ' The bar range equals the number range, so Value = j tracks the loop directly. If the
            ' start is above the end, the loop runs zero times.
            .Minimum = NumericUpDown1.Value
            .Maximum = NumericUpDown2.Value
            For j As Integer = NumericUpDown1.Value To NumericUpDown2.Value
                .Value = j
                ' MakeFolder returns False after showing its own error, which ends the run. Names
                ' already made are kept.
                If Not Me.MakeFolder(Me.GetFolderName(j)) Then Exit For
            Next
        End With
    End Sub
    Private Sub AZ指定時実行()
        ' AscW takes the first character of each box, e.g. "A" = 65 and "Z" = 90, giving 26 names.
        ' The boxes are editable, so any typed character is accepted; an empty box makes nothing.
        If ComboBox_A.Text = "" OrElse ComboBox_Z.Text = "" Then Return
        Dim i1 As Integer = AscW(ComboBox_A.Text)
        Dim i2 As Integer = AscW(ComboBox_Z.Text)
        With ProgressBar1
            .Minimum = i1
            .Maximum = i2
            For j As Integer = i1 To i2
                .Value = j
                ' ChrW turns the code back into one character, which GetFolderNameA_Z then recases
                ' by type.
                If Not Me.MakeFolder(Me.GetFolderNameA_Z(ChrW(j))) Then Exit For
            Next
        End With
    End Sub
    Private Sub 日付指定時実行()
        With ProgressBar1
            Dim ymd As Date = DateTimePicker1.Value
            ' Days are counted inclusively: the same start and end give 1, six days apart gives 7.
            ' An end before the start gives 0 or less, and the loop is skipped.
            Dim kazu As Integer = DateDiff(DateInterval.Day, ymd, DateTimePicker2.Value) + 1
            .Minimum = 1
            .Maximum = Math.Max(kazu, 0)
            For j As Integer = 1 To kazu
                .Value = j
                ' The current date is used before it is advanced, so the first name is the start
                ' date itself.
                If Not Me.MakeFolder(Me.GetFolderName日付(ymd)) Then Exit For
                ymd = ymd.AddDays(1)
            Next
        End With
    End Sub
    Private Sub 年月指定時実行()
        With ProgressBar1
            Dim ymd1 As Date = NumericUpDown年1.Value & "/" & ComboBox月1.Text & "/01"
            Dim ymd2 As Date = NumericUpDown年2.Value & "/" & ComboBox月2.Text & "/01"
            ' Both dates are on day 1, so DateDiff counts whole months, e.g. month 11 to month 2
            ' of the next year gives 3 + 1 = 4 names.
            Dim kazu As Integer = DateDiff(DateInterval.Month, ymd1, ymd2) + 1
            .Minimum = 1
            .Maximum = Math.Max(kazu, 0)
            For j As Integer = 1 To kazu
                .Value = j
                ' The month is passed as a string to match GetFolderName年月, which also takes the
                ' combo box text.
                If Not Me.MakeFolder(Me.GetFolderName年月(ymd1.Year, ymd1.Month.ToString)) Then Exit For
                ymd1 = ymd1.AddMonths(1)
            Next
        End With
    End Sub

    ''' <summary>
    ''' フォルダ作成
    ''' </summary>
    ''' <param name="作成ファイル名">作成フォルダ名称</param>
    ''' <returns>作成に成功すると True</returns>
    Private Function MakeFolder(ByVal 作成ファイル名 As String) As Boolean
        '出力先フォルダが存在しない場合は作成
        Dim 作成ファイルパス As String = Path.Combine(TextBox出力フォルダ.Text, 作成ファイル名)
        ' In file mode the name already carries the template's extension from 拡張子.
        If ファイル作成モード Then
            Return Me.MakeFile(作成ファイルパス)
        End If
        '通常のフォルダ作成
        Try
            ' CreateDirectory also creates any missing parent folders and does not fail when the
            ' folder already exists, so existing folders count as success.
            System.IO.Directory.CreateDirectory(作成ファイルパス)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "フォルダ作成失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function
    Private Function MakeFile(ByVal 作成ファイルパス As String) As Boolean
        Try
            ' CopyFile without the overwrite argument throws when the target exists, so an
            ' existing file stops the run with a message.
            My.Computer.FileSystem.CopyFile(原紙パスファイル名, 作成ファイルパス)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ファイル作成失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function
    '日付を文字列にする
    Private Function 日付toString(ByVal 日付 As Date, ByVal fmt As String) As String
        ' Dates before year 1000 yield an empty name part.
        If 日付 < "1000/01/01" Then Return ""
        ' 曜日 and 年号 are shorthand for the custom specifiers ddd (abbreviated day name) and gg
        ' (era), so users can write them in the format box.
        If InStr(fmt, "曜日") > 0 Then fmt = fmt.Replace("曜日", "ddd")
        If InStr(fmt, "年号") > 0 Then fmt = fmt.Replace("年号", "gg")
        '和暦
        If Mid(fmt, 1, 2) = "和暦" Then
            fmt = Mid(fmt, 3)
            ' A newly created CultureInfo has a writable DateTimeFormat, which allows its Calendar
            ' to be replaced.
            Dim jpdate As DateTimeFormatInfo = New CultureInfo("ja-JP").DateTimeFormat
            jpdate.Calendar = New JapaneseCalendar()
            Return 日付.ToString(fmt, jpdate)
        Else
            Return 日付.ToString(fmt)
        End If
    End Function

    ''' <summary>
    ''' 表示タブ選択時の処理
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        ' Switching tabs changes which range is previewed, so the description is rebuilt.
        Call 実行説明表示()
    End Sub

#Region "原型ファイル処理"
    ''' <summary>
    ''' 拡張子 is appended to every generated name. It is empty in folder mode and holds the template's
    ''' extension, dot included, in file mode.
    ''' </summary>
    Private 拡張子 As String
    Private 原紙パスファイル名 As String
    Private 原紙フォルダ As String
    ''' <summary>
    ''' The form starts in folder mode until a template entry is chosen.
    ''' </summary>
    Private ファイル作成モード As Boolean = False
    '原型ファイルリスト作成
    Private Sub 原型ファイルリスト作成()
        原紙フォルダ = Path.Combine(Application.StartupPath, "original")
        ' The folder is created when missing so that GetFiles has something to read.
        If Not Directory.Exists(原紙フォルダ) Then My.Computer.FileSystem.CreateDirectory(原紙フォルダ)
        Dim files() As String = Directory.GetFiles(原紙フォルダ)
        With Me.ComboBox原型ファイル
            .Items.Clear()
            ' Index 0 always means folder mode. Each file entry gets the suffix " の複写", which
            ' SelectedIndexChanged strips off again.
            .Items.Add("フォルダの生成")
            Dim attr As FileAttribute
            For Each filename As String In files
                attr = System.IO.File.GetAttributes(filename)
                If Not attr And FileAttributes.Directory = FileAttributes.Directory Then
                    .Items.Add(Path.GetFileName(filename) & " の複写")
                End If
            Next
        End With
        ' Setting the index after Clear fires SelectedIndexChanged, which sets the mode fields and
        ' the window title.
        Me.ComboBox原型ファイル.SelectedIndex = 0
    End Sub

    Private Sub ComboBox原型ファイル_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox原型ファイル.MouseDoubleClick
    End Sub
    ''' <summary>
    ''' ファイル保持フォルダのオープン
    ''' </summary>
    Private Sub Button開_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button開.Click
        Try
            ' Opens the template folder in the shell. Any failure is ignored.
            System.Diagnostics.Process.Start(Path.Combine(My.Application.Info.DirectoryPath, "original"))
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub ComboBox原型ファイル_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox原型ファイル.SelectedIndexChanged
        ' The mode is chosen by comparing the entry text with the first item's text.
        If Me.ComboBox原型ファイル.Text = "フォルダの生成" Then
            ファイル作成モード = False
            Me.Label説明.Text = "作成フォルダ名="
            Me.Text = "連番フォルダ生成"
            拡張子 = ""
            Me.Button開.Visible = False
        Else
            ファイル作成モード = True
            Me.Text = "連番ファイル生成"
            Dim ファイル名 As String = Me.ComboBox原型ファイル.Text
            ファイル名 = Mid(ファイル名, 1, Len(ファイル名) - 4)
            原紙パスファイル名 = Path.Combine(原紙フォルダ, ファイル名)
            拡張子 = Path.GetExtension(原紙パスファイル名)
            Me.Label説明.Text = "作成ファイル名="
            Me.Button開.Visible = True
        End If
        ' The preview is refreshed because the extension and mode have changed.
        Call 実行説明表示()
    End Sub
#End Region

    Private Sub Button出力フォルダを開く_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button出力フォルダを開く.Click
        Try
            ' Opens the output folder in the shell. Errors such as a missing path are ignored.
            System.Diagnostics.Process.Start(Me.TextBox出力フォルダ.Text)
        Catch ex As System.Exception
        End Try
    End Sub

End Class
