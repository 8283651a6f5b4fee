Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports MakeFolders
Imports Xunit

' Each test drives the form as a user would and reads what 実行 made in a fresh folder.
Public Class Formフォルダ生成Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a separate random folder under the temp path, because xUnit builds a new
    ''' instance of the class for every test.
    ''' </summary>
    Private ReadOnly 出力フォルダ As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New Formフォルダ生成

    Public Sub New()
        Directory.CreateDirectory(出力フォルダ)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' The recursive delete removes everything a test made, and it runs after the form is
        ' disposed.
        Directory.Delete(出力フォルダ, True)
    End Sub

    Private Sub 開く(ByVal tab As Integer)
        form.Show()
        form.TextBox出力フォルダ.Text = 出力フォルダ
        form.TabControl.SelectedIndex = tab
    End Sub

    ''' <summary>
    ''' Only the entry names are returned, sorted ordinally so the assertions do not depend on
    ''' file-system order. The folder is never emptied between calls, so a later result also holds
    ''' everything made earlier in the same test.
    ''' </summary>
    Private Function 実行() As String()
        form.Button実行.PerformClick()
        Return Directory.GetFileSystemEntries(出力フォルダ).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray()
    End Function

    <Fact>
    Public Sub 数字の範囲で前後の文字とフォーマット付きのフォルダを作る()
        開く(0)
        form.ComboBox数字フォーマット.SelectedItem = "000"
        form.TextBox前文字.Text = "第"
        form.TextBox後文字.Text = "回"
        form.NumericUpDown1.Value = 8
        form.NumericUpDown2.Value = 10
        ' The label shows the first and last names joined by " ～ ". With "000", start 8 and end 10
        ' give 008 to 010, with both ends included.
        Assert.Equal("第008回 ～ 第010回", form.Label実行説明.Text)
        Assert.Equal({"第008回", "第009回", "第010回"}, 実行())
    End Sub

    <Fact>
    Public Sub 開始が終了より大きいと何も作らない()
        開く(0)
        form.NumericUpDown1.Value = 5
        form.NumericUpDown2.Value = 3
        Assert.Empty(実行())
        ' Tab 2 is dates and tab 3 is year-month. Each tab gets a reversed range of its own kind,
        ' and each must add nothing.
        form.TabControl.SelectedIndex = 2
        form.DateTimePicker1.Value = #5/3/2019#
        form.DateTimePicker2.Value = #5/1/2019#
        Assert.Empty(実行())
        form.TabControl.SelectedIndex = 3
        form.NumericUpDown年1.Value = 2025
        form.ComboBox月1.Text = "3"
        form.NumericUpDown年2.Value = 2025
        form.ComboBox月2.Text = "1"
        Assert.Empty(実行())
    End Sub

    <Fact>
    Public Sub AZは全角小文字の名前を作る()
        開く(1)
        form.ComboBox_A.Text = "C"
        form.ComboBox_Z.Text = "E"
        form.ComboBoxAZ種別.SelectedItem = "ａｂｃ"
        Assert.Equal("ｃ ～ ｅ", form.Label実行説明.Text)
        Assert.Equal({"ｃ", "ｄ", "ｅ"}, 実行())
        ' Full-width letters typed on a Japanese system.
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        ' The culture is switched only while the full-width letters ｘ and ｙ are entered. The new
        ' entries join ｃ, ｄ and ｅ from the first run, and Finally restores the thread's culture.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("ja-JP")
        Try
            form.ComboBox_A.Text = "ｘ"
            form.ComboBox_Z.Text = "ｙ"
            Assert.Equal({"ｃ", "ｄ", "ｅ", "ｘ", "ｙ"}, 実行())
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
        form.ComboBox_A.Text = ""
        ' With the start letter cleared, the count stays at 5, so no new entry is added.
        Assert.Equal(5, 実行().Length)
    End Sub

    <Fact>
    Public Sub 日付は和暦の年号と曜日で名前を作る()
        開く(2)
        form.DateTimePicker1.Value = #4/29/2019#
        form.DateTimePicker2.Value = #5/1/2019#
        form.ComboBox日付フォーマット.Text = "和暦年号yy年M月d日(曜日)"
        Assert.Equal("平成31年4月29日(月) ～ 令和01年5月1日(水)", form.Label実行説明.Text)
        ' Ordinal order puts 令 (U+4EE4) before 平 (U+5E73), which is why 令和01 comes first. 4/30
        ' still falls in 平成31, and 5/1 starts 令和01.
        Assert.Equal({"令和01年5月1日(水)", "平成31年4月29日(月)", "平成31年4月30日(火)"}, 実行())
        form.ComboBox日付フォーマット.Text = "yy-MM-dd"
        ' The three Japanese names from the first run remain. The ASCII names sort ahead of them,
        ' so Take(3) picks only the new ones.
        Assert.Equal({"19-04-29", "19-04-30", "19-05-01"}, 実行().Take(3))
    End Sub

    <Fact>
    Public Sub 年月は年をまたいで両端を含む月ごとに作る()
        開く(3)
        form.ComboBox年月フォーマット.Text = "yyyy_MM"
        form.NumericUpDown年1.Value = 2024
        form.ComboBox月1.Text = "11"
        form.NumericUpDown年2.Value = 2025
        form.ComboBox月2.Text = "2"
        Assert.Equal("2024_11 ～ 2025_02", form.Label実行説明.Text)
        ' November 2024 through February 2025 crosses a year and includes both ends, so four
        ' months are made.
        Assert.Equal({"2024_11", "2024_12", "2025_01", "2025_02"}, 実行())
    End Sub

    <Fact>
    Public Sub 原型ファイルを各名前で複写する()
        Dim 原紙 As String = Path.Combine(Application.StartupPath, "original", "原紙.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(原紙))
        File.WriteAllText(原紙, "template")
        Try
            開く(0)
            form.ComboBox原型ファイル.SelectedItem = "原紙.txt の複写"
            form.ComboBox数字フォーマット.SelectedItem = ""
            form.NumericUpDown1.Value = 1
            form.NumericUpDown2.Value = 2
            Assert.Equal("作成ファイル名=", form.Label説明.Text)
            ' With an empty number format, the copies are named 1 and 2 and keep the template's
            ' .txt extension.
            Assert.Equal({"1.txt", "2.txt"}, 実行())
            Assert.Equal("template", File.ReadAllText(Path.Combine(出力フォルダ, "2.txt")))
        Finally
            File.Delete(原紙)
        End Try
    End Sub

    <Fact>
    Public Sub フォルダをドロップすると出力フォルダになる()
        form.Show()
        Dim data As New DataObject(DataFormats.FileDrop, New String() {出力フォルダ})
        ' OnDragDrop is protected on Control, so it is called through reflection to simulate
        ' dropping a FileDrop payload that holds one folder path.
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(form, {New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.All)})
        Assert.Equal(出力フォルダ, form.TextBox出力フォルダ.Text)
    End Sub
End Class
