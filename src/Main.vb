' Computes MD5, SHA-1, SHA-256 and SHA-512 digests for two files, chosen by dialog or dropped onto
' the form, and compares them slot by slot. A path arrives through openFile or Main_DragDrop,
' which set the shared fName and either fileName1 or fileName2. The four hash routines then read
' fName and write lowercase hex into that slot's boxes. hash_save compares the two slots' boxes,
' shows the verdict and writes both slots to a Shift_JIS text file. Because the hash routines read
' fName rather than a slot path, fName must hold the slot's file before they run.
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Public Class Main

    ''' <summary>
    ''' Shared by all four hash routines; each one reassigns it and closes it again once ComputeHash
    ''' returns.
    ''' </summary>
    Public fs As FileStream
    ''' <summary>
    ''' Path the next hash call reads. openFile and Main_DragDrop set it, and the clear buttons
    ''' empty it.
    ''' </summary>
    Public fName As String = String.Empty
    ''' <summary>
    ''' Full path of slot 1 (fileName2 is slot 2). It is Nothing until a file is picked, and
    ''' hash_save writes it as FilePath and uses it for the verdict.
    ''' </summary>
    Public fileName1 As String
    Public fileName2 As String

    '計算結果格納先
    Public hash_md5 As String
    Public hash_sha1 As String
    Public hash_sha256 As String

    ''' <summary>
    ''' Flag 1 fills slot 1 and Flag 2 fills slot 2; any other value computes the hash but shows
    ''' nothing. It opens fName, so fName must name an existing, readable file.
    ''' </summary>
    Sub hash_edit_md5(ByVal Flag As Byte)
        Dim md5Csp As MD5CryptoServiceProvider
        Dim hashValue As Byte()

        ' FileShare.ReadWrite lets other processes keep the file open, even for writing, while it is
        ' hashed; the stream is closed only after ComputeHash returns.
        fs = New FileStream(fName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        md5Csp = New MD5CryptoServiceProvider()
        hashValue = md5Csp.ComputeHash(fs)
        md5Csp.Clear()
        fs.Close()

        ' BitConverter gives upper-case pairs joined by dashes, for example bytes {&HAB, &H01}
        ' become "AB-01" and then "ab01". The 16-byte MD5 digest therefore yields 32 characters.
        Dim hash_md5 As String = BitConverter.ToString(hashValue).ToLower().Replace("-", "")

        Select Case Flag
            Case 1
                DSP_md5_1.Text = hash_md5
            Case 2
                DSP_md5_2.Text = hash_md5
        End Select

    End Sub


    ''' <summary>
    ''' Same open, hash, close and format steps as MD5. The 20-byte digest yields 40 hex characters.
    ''' </summary>
    Sub hash_edit_sha1(ByVal Flag As Byte)
        Dim sha1Csp As SHA1CryptoServiceProvider
        Dim hashValue As Byte()

        fs = New FileStream(fName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        sha1Csp = New SHA1CryptoServiceProvider()
        hashValue = sha1Csp.ComputeHash(fs)
        sha1Csp.Clear()
        fs.Close()

        Dim hash_sha1 As String = BitConverter.ToString(hashValue).ToLower().Replace("-", "")

        Select Case Flag
            Case 1
                DSP_sha1_1.Text = hash_sha1
            Case 2
                DSP_sha1_2.Text = hash_sha1
        End Select

    End Sub


    ''' <summary>
    ''' The 32-byte SHA-256 digest yields 64 hex characters.
    ''' </summary>
    Sub hash_edit_sha256(ByVal Flag As Byte)
        Dim sha256Csp As SHA256CryptoServiceProvider
        Dim hashValue As Byte()

        fs = New FileStream(fName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        sha256Csp = New SHA256CryptoServiceProvider()
        hashValue = sha256Csp.ComputeHash(fs)
        sha256Csp.Clear()
        fs.Close()

        Dim hash_sha256 As String = BitConverter.ToString(hashValue).ToLower().Replace("-", "")

        Select Case Flag
            Case 1
                DSP_sha256_1.Text = hash_sha256
            Case 2
                DSP_sha256_2.Text = hash_sha256
        End Select

    End Sub


    ''' <summary>
    ''' The 64-byte SHA-512 digest yields 128 hex characters.
    ''' </summary>
    Sub hash_edit_sha512(ByVal Flag As Byte)
        Dim sha512Csp As SHA512CryptoServiceProvider
        Dim hashValue As Byte()

        fs = New FileStream(fName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        sha512Csp = New SHA512CryptoServiceProvider()
        hashValue = sha512Csp.ComputeHash(fs)
        sha512Csp.Clear()
        fs.Close()

        Dim hash_sha512 As String = BitConverter.ToString(hashValue).ToLower().Replace("-", "")

        Select Case Flag
            Case 1
                DSP_sha512_1.Text = hash_sha512
            Case 2
                DSP_sha512_2.Text = hash_sha512
        End Select

    End Sub


    ''' <summary>
    ''' Flag 0 overwrites result.txt and any other value writes a new timestamped file. Both the
    ''' verdict and the file come from the text boxes, not from stored hash strings.
    ''' </summary>
    Private Sub hash_save(ByVal flag As Byte)
        Dim sw As StreamWriter
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim judge_flg As Byte = 0
        Dim judge_msg As String = String.Empty
        Dim fNameDate As String = String.Empty

        'md5
        If (DSP_md5_1.Text = DSP_md5_2.Text) Then
            judge_flg += 1
        End If
        'sha1
        If (DSP_sha1_1.Text = DSP_sha1_2.Text) Then
            judge_flg += 1
        End If
        ' sha256
        If (DSP_sha256_1.Text = DSP_sha256_2.Text) Then
            judge_flg += 1
        End If
        'sha512
        If (DSP_sha512_1.Text = DSP_sha512_2.Text) Then
            judge_flg += 1
        End If


        '保存結果に書き込むメッセージセット
        If judge_flg = 4 And Not (fileName1 = String.Empty) Then
            judge_msg = "同一ファイルです"
        Else
            ' VB string "=" treats Nothing as equal to String.Empty, so a slot never picked counts
            ' as empty. When either slot is empty the result is "なし".
            If Not (fileName1 = String.Empty) And fileName2 = String.Empty Then
                judge_msg = "なし"
            ElseIf (fileName1 = String.Empty) Then
                judge_msg = "なし"
            Else
                judge_msg = "違うファイルです"
            End If
        End If

        judge_flg = 0
        DSP.Text = judge_msg

        If flag = 0 Then
            fNameDate = "result.txt"
        Else
            ' The pattern yields eight date digits, an underscore and six time digits, so two
            ' saves within the same second share a name and the second overwrites the first.
            fNameDate = "result" & Now.ToString("yyyyMMdd_HHmmss") & ".txt"
        End If

        '保存
        If (DSP_fName1.Text <> String.Empty) Or (DSP_fName2.Text <> String.Empty) Then
            ' The file goes in the executable's folder. False truncates any existing file of that
            ' name, and Shift_JIS matches the Japanese labels.
            sw = New StreamWriter(Application.StartupPath & "\" & fNameDate, False, enc)
            sw.WriteLine("ファイル－１")
            sw.WriteLine("FilePath : " & fileName1)
            sw.WriteLine("FileName : " & Path.GetFileName(DSP_fName1.Text))
            sw.WriteLine("md5      : " & DSP_md5_1.Text)
            sw.WriteLine("sha1     : " & DSP_sha1_1.Text)
            sw.WriteLine("sha256   : " & DSP_sha256_1.Text)
            sw.WriteLine("sha512   : " & DSP_sha512_1.Text)
            ' WriteLine adds its own line break after vbCrLf, so two empty lines separate the
            ' sections.
            sw.WriteLine(vbCrLf)
            sw.WriteLine("ファイル－２")
            sw.WriteLine("FilePath : " & fileName2)
            sw.WriteLine("FileName : " & Path.GetFileName(DSP_fName2.Text))
            sw.WriteLine("md5      : " & DSP_md5_2.Text)
            sw.WriteLine("sha1     : " & DSP_sha1_2.Text)
            sw.WriteLine("sha256   : " & DSP_sha256_2.Text)
            sw.WriteLine("sha512   : " & DSP_sha512_2.Text)
            sw.WriteLine(vbCrLf)
            sw.WriteLine("比較結果 : " & judge_msg)
            sw.Dispose()
        Else
            MessageBox.Show("保存失敗", "エラー通知")
        End If
    End Sub


    ''' <summary>
    ''' On OK it stores the full path for slot 1 or 2 and also sets fName. On cancel it changes
    ''' nothing, so fName keeps whatever it held before.
    ''' </summary>
    Sub openFile(ByVal flag As Byte)

        Dim ofDialog As New OpenFileDialog()

        ofDialog.InitialDirectory = System.Windows.Forms.Application.StartupPath
        ofDialog.Filter = "すべてのファイル(*.*)|*.*"
        ofDialog.Title = "チェックするファイルを選択してください"
        ofDialog.RestoreDirectory = True
        ' With these checks, a path returned with OK existed at the moment it was chosen.
        ofDialog.CheckFileExists = True
        ofDialog.CheckPathExists = True

        If ofDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Select Case flag
                Case 1
                    fileName1 = ofDialog.FileName
                    DSP_fName1.Text = Path.GetFileName(fileName1)
                Case 2
                    fileName2 = ofDialog.FileName
                    DSP_fName2.Text = Path.GetFileName(fileName2)
            End Select
            fName = ofDialog.FileName
        End If
        ofDialog.Dispose()

    End Sub


    ''' <summary>
    ''' Starts with the "no comparison" verdict, the same text the clear buttons restore.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DSP.Text = "なし"
    End Sub


    Private Sub Main_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragEnter
        ' Only a file drop gets the Copy effect; any other data is refused, so DragDrop does not
        ' fire for it.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub


    Private Sub Main_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop

        Dim files() As String
        Dim tabIdx As Byte

        'ファイルを取り込む
        files = DirectCast( _
                    e.Data.GetData(DataFormats.FileDrop, False),  _
                    String())

        ListBox1.Items.Clear()
        ' Keeps every dropped path visible, while only item 0 is processed below.
        ListBox1.Items.AddRange(files)

        ' A selected index other than 0 or 1 matches no Case below, so fName is set but no slot is
        ' filled or hashed.
        tabIdx = Tab.SelectedIndex

        ' Only the first dropped path is hashed, and not at all if it is a folder; the list box keeps
        ' all of them. The selected tab decides which slot it fills: tab 0 is file 1, tab 1 is file 2.
        fName = ListBox1.Items(0)
        If Directory.Exists(fName) Then
            Exit Sub
        End If

        Select Case tabIdx
            Case 0
                fileName1 = ListBox1.Items(0)
                DSP_fName1.Text = Path.GetFileName(fileName1)
                hash_edit_md5(1)
                hash_edit_sha1(1)
                hash_edit_sha256(1)
                hash_edit_sha512(1)
                ' Each hash run saves to result.txt at once, so that file always reflects the
                ' latest state of both slots.
                hash_save(0)
            Case 1
                fileName2 = ListBox1.Items(0)
                DSP_fName2.Text = Path.GetFileName(fileName2)
                hash_edit_md5(2)
                hash_edit_sha1(2)
                hash_edit_sha256(2)
                hash_edit_sha512(2)
                hash_save(0)
        End Select


    End Sub


    Private Sub fSelect_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fSelect_btn1.Click
        CL.Focus()
        openFile(1)
        ' After a cancelled dialog, fName still holds an earlier path, and the comparison with the
        ' slot path decides whether to rehash. For example, if slot 2 last set fName, cancelling
        ' here exits. If slot 1 last set it, the same file is hashed again.
        If fName = String.Empty OrElse fName <> fileName1 Then
            Exit Sub
        End If
        hash_edit_md5(1)
        hash_edit_sha1(1)
        hash_edit_sha256(1)
        hash_edit_sha512(1)
        hash_save(0)
    End Sub


    Private Sub fSelect_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fSelect_btn2.Click
        CL.Focus()
        openFile(2)
        ' Same cancel test as button 1, checked against slot 2's path.
        If fName = String.Empty OrElse fName <> fileName2 Then
            Exit Sub
        End If
        hash_edit_md5(2)
        hash_edit_sha1(2)
        hash_edit_sha256(2)
        hash_edit_sha512(2)
        hash_save(0)
    End Sub


    Private Sub end_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles end_btn.Click
        Application.Exit()
    End Sub


    Private Sub saveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveBtn.Click
        CL.Focus()
        ' Flag 1 writes a timestamped copy, so manual saves do not overwrite the automatic
        ' result.txt.
        hash_save(1)
    End Sub


    ''' <summary>
    ''' Emptying slot 1's boxes makes its digests differ from any filled slot 2. Clearing fName
    ''' makes a following cancelled dialog exit early. result.txt is not rewritten here.
    ''' </summary>
    Private Sub clear_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear_btn1.Click
        DSP_fName1.Text = String.Empty
        DSP_md5_1.Text = String.Empty
        DSP_sha1_1.Text = String.Empty
        DSP_sha256_1.Text = String.Empty
        DSP_sha512_1.Text = String.Empty
        fName = String.Empty
        fileName1 = String.Empty
        DSP.Text = "なし"
    End Sub


    ''' <summary>
    ''' Mirrors clear_btn1 for slot 2, including resetting fName and the verdict.
    ''' </summary>
    Private Sub clear_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear_btn2.Click
        DSP_fName2.Text = String.Empty
        DSP_md5_2.Text = String.Empty
        DSP_sha1_2.Text = String.Empty
        DSP_sha256_2.Text = String.Empty
        DSP_sha512_2.Text = String.Empty
        fName = String.Empty
        fileName2 = String.Empty
        DSP.Text = "なし"
    End Sub

End Class
