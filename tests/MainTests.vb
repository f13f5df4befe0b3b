Imports System.IO
Imports System.Text
Imports Xunit

' Works the real form as a user would: drops through its own OnDragDrop, buttons through PerformClick.
Public Class MainTests
    Implements IDisposable

    ' Digests of "abc" (the FIPS 180 and RFC 1321 test vectors).
    Const Md5Abc As String = "900150983cd24fb0d6963f7d28e17f72"
    Const Sha1Abc As String = "a9993e364706816aba3e25717850c26c9cd0d89d"
    Const Sha256Abc As String = "ba7816bf8f01cfea414140de5dae2223b00361a396177a9cb410ff61f20015ad"
    Const Sha512Abc As String = "ddaf35a193617abacc417349ae20413112e6fa4e89a97ea20a9eeee64b55d39a2192992a274fc1a836ba3c23a3feebbd454d4423643ce80e2a9ac94fa54ca49f"

    Private Class DropForm
        Inherits Main

        Sub Drop(ParamArray paths() As String)
            OnDragDrop(New DragEventArgs(New DataObject(DataFormats.FileDrop, paths), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
        End Sub

        Function DragEnterEffect(data As DataObject) As DragDropEffects
            Dim e As New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
            OnDragEnter(e)
            Return e.Effect
        End Function
    End Class

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own shown
    ''' form and its own empty temp directory.
    ''' </summary>
    Private ReadOnly form As New DropForm()
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "hashck-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Reports are decoded as Shift_JIS in Report, so the Japanese headings and verdicts in them
    ''' compare equal to the literals below; another encoding would garble them.
    ''' </summary>
    Private ReadOnly sjis As Encoding = Encoding.GetEncoding("Shift_JIS")

    Sub New()
        Directory.CreateDirectory(dir)
        ' Show creates the window handle and raises Load before any test touches the controls.
        form.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' The recursive delete also removes every file MakeFile wrote during the test.
        Directory.Delete(dir, True)
    End Sub

    Private Function MakeFile(name As String, content As String) As String
        Dim p As String = Path.Combine(dir, name)
        File.WriteAllText(p, content)
        Return p
    End Function

    Private Function Find(name As String) As Control
        ' Searching all children reaches controls nested inside tab pages; indexing the first
        ' match throws if the name is absent.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub DropOnTab(index As Integer, ParamArray paths() As String)
        ' The selected tab decides which slot a drop fills: index 0 fills the controls ending in
        ' "1", index 1 those ending in "2".
        CType(Find("Tab"), TabControl).SelectedIndex = index
        form.Drop(paths)
    End Sub

    Private Sub Click(name As String)
        CType(Find(name), Button).PerformClick()
    End Sub

    Private Function Report(name As String) As String
        ' Reports are read from the application's startup folder, not the temp directory, so they
        ' outlive the test.
        Return sjis.GetString(File.ReadAllBytes(Path.Combine(Application.StartupPath, name)))
    End Function

    Private Sub AssertSlotEmpty(slot As String)
        ' The slot suffix, "1" or "2", is appended to each label name, e.g. "DSP_md5_" & "2" gives
        ' "DSP_md5_2".
        For Each label As String In {"DSP_fName", "DSP_md5_", "DSP_sha1_", "DSP_sha256_", "DSP_sha512_"}
            Assert.Equal("", Find(label & slot).Text)
        Next
    End Sub

    <Fact>
    Sub StartsWithNoVerdict()
        ' The gap between "check" and "ver1.0" is a full-width space, not an ASCII one.
        Assert.Equal("hash check　ver1.0", form.Text)
        Assert.NotNull(form.Icon)
        Assert.Equal("なし", Find("DSP").Text)
    End Sub

    <Fact>
    Sub OnlyFileDropsAreAccepted()
        ' The path "a" does not exist, yet Copy is granted: acceptance depends on the data format
        ' alone.
        Assert.Equal(DragDropEffects.Copy, form.DragEnterEffect(New DataObject(DataFormats.FileDrop, New String() {"a"})))
        Assert.Equal(DragDropEffects.None, form.DragEnterEffect(New DataObject(DataFormats.Text, "a")))
    End Sub

    <Fact>
    Sub DropHashesFirstFileIntoSelectedTabAndWritesReport()
        Dim first As String = MakeFile("first.txt", "abc")
        Dim second As String = MakeFile("second.txt", "xyz")
        ' Two files go in, but only the first is hashed; the list box still records both.
        DropOnTab(0, first, second)

        Dim list As ListBox = CType(Find("ListBox1"), ListBox)
        Assert.Equal(New Object() {first, second}, list.Items.Cast(Of Object)().ToArray())
        Assert.Equal("first.txt", Find("DSP_fName1").Text)
        Assert.Equal(Md5Abc, Find("DSP_md5_1").Text)
        Assert.Equal(Sha1Abc, Find("DSP_sha1_1").Text)
        Assert.Equal(Sha256Abc, Find("DSP_sha256_1").Text)
        Assert.Equal(Sha512Abc, Find("DSP_sha512_1").Text)
        ' Dropping on tab 0 leaves slot 2 empty, so DSP keeps its starting text.
        Assert.Equal("", Find("DSP_md5_2").Text)
        Assert.Equal("なし", Find("DSP").Text)

        Dim text As String = Report("result.txt")
        Dim nl As String = Environment.NewLine
        ' The report's lines are joined with Environment.NewLine, so this block matches only if
        ' the form uses the same separator.
        Assert.Contains("ファイル－１" & nl & "FilePath : " & first & nl & "FileName : first.txt" & nl & "md5      : " & Md5Abc, text)
        Assert.Contains("sha512   : " & Sha512Abc, text)
        Assert.EndsWith("比較結果 : なし" & nl, text)

        ' Dropping a directory on tab 1 fills nothing, and the verdict is unchanged.
        DropOnTab(1, dir)
        AssertSlotEmpty("2")
        Assert.Equal("なし", Find("DSP").Text)
    End Sub

    <Fact>
    Sub ComparesBothSlots()
        DropOnTab(1, MakeFile("one.txt", "abc"))
        Assert.Equal("なし", Find("DSP").Text)

        DropOnTab(0, MakeFile("two.txt", "abc"))
        ' Different names with the same content "abc" give the matching verdict, so the comparison
        ' goes by content.
        Assert.Equal("同一ファイルです", Find("DSP").Text)
        Assert.Contains("比較結果 : 同一ファイルです", Report("result.txt"))

        ' "abd" differs from "abc" in one byte, which changes every digest; result.txt is
        ' rewritten with the new verdict.
        DropOnTab(0, MakeFile("three.txt", "abd"))
        Assert.Equal("違うファイルです", Find("DSP").Text)
        Assert.Contains("比較結果 : 違うファイルです", Report("result.txt"))
    End Sub

    <Fact>
    Sub SaveWritesNewTimestampedReport()
        Dim one As String = MakeFile("one.txt", "abc")
        Dim two As String = MakeFile("two.txt", "abc")
        DropOnTab(0, one)
        DropOnTab(1, two)
        ' Names go down to the second, so an earlier run's report could share this one's name.
        For Each old As String In Directory.GetFiles(Application.StartupPath, "result2*.txt")
            File.Delete(old)
        Next

        Click("saveBtn")

        ' The pattern "result2*" skips result.txt but catches timestamped names whose date begins
        ' with 2.
        Dim saved As String() = Directory.GetFiles(Application.StartupPath, "result2*.txt")
        Assert.Single(saved)
        ' The name shape checked is eight digits, an underscore, then six digits.
        Assert.Matches("^result\d{8}_\d{6}\.txt$", Path.GetFileName(saved(0)))
        Dim text As String = Report(Path.GetFileName(saved(0)))
        Assert.Contains("FilePath : " & one, text)
        Assert.Contains("FilePath : " & two, text)
        Assert.Contains("比較結果 : 同一ファイルです", text)
    End Sub

    <Fact>
    Sub ClearEmptiesItsSlotOnly()
        DropOnTab(0, MakeFile("one.txt", "abc"))
        DropOnTab(1, MakeFile("two.txt", "abc"))
        ' PerformClick raises Click only for a visible, enabled button, so each clear click is
        ' preceded by selecting the tab it belongs with.
        CType(Find("Tab"), TabControl).SelectedIndex = 0

        Click("clear_btn1")
        AssertSlotEmpty("1")
        Assert.Equal(Md5Abc, Find("DSP_md5_2").Text)
        ' Clearing either slot puts DSP back to its starting text.
        Assert.Equal("なし", Find("DSP").Text)

        DropOnTab(0, MakeFile("three.txt", "abc"))
        Assert.Equal("同一ファイルです", Find("DSP").Text)
        CType(Find("Tab"), TabControl).SelectedIndex = 1
        Click("clear_btn2")
        AssertSlotEmpty("2")
        Assert.Equal(Md5Abc, Find("DSP_md5_1").Text)
        Assert.Equal("なし", Find("DSP").Text)

        DropOnTab(0, MakeFile("four.txt", "abd"))
        ' With slot 2 now empty, even differing content in slot 1 produces no verdict.
        Assert.Equal("なし", Find("DSP").Text)
    End Sub

    <Fact>
    Sub EndClosesTheWindow()
        Click("end_btn")
        ' Either a disposed form or a merely hidden one passes.
        Assert.True(form.IsDisposed OrElse Not form.Visible)
    End Sub

End Class
