<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Tab = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.clear_btn1 = New System.Windows.Forms.Button()
        Me.fSelect_btn1 = New System.Windows.Forms.Button()
        Me.DSP_sha256_1 = New System.Windows.Forms.Label()
        Me.DSP_sha1_1 = New System.Windows.Forms.Label()
        Me.DSP_md5_1 = New System.Windows.Forms.Label()
        Me.DSP_fName1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sha256_lbl1 = New System.Windows.Forms.Label()
        Me.sha1_lbl1 = New System.Windows.Forms.Label()
        Me.md5_lbl1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.fName_lbl1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DSP_sha1_2 = New System.Windows.Forms.Label()
        Me.clear_btn2 = New System.Windows.Forms.Button()
        Me.fSelect_btn2 = New System.Windows.Forms.Button()
        Me.DSP_sha256_2 = New System.Windows.Forms.Label()
        Me.DSP_md5_2 = New System.Windows.Forms.Label()
        Me.DSP_fName2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sha256_lbl2 = New System.Windows.Forms.Label()
        Me.sha1_lbl2 = New System.Windows.Forms.Label()
        Me.md5_lbl2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.fName_lbl2 = New System.Windows.Forms.Label()
        Me.CL = New System.Windows.Forms.RadioButton()
        Me.end_btn = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DSP = New System.Windows.Forms.Label()
        Me.saveBtn = New System.Windows.Forms.Button()
        Me.DSP_sha512_1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sha512_lbl1 = New System.Windows.Forms.Label()
        Me.DSP_sha512_2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sha512_lbl2 = New System.Windows.Forms.Label()
        Me.Tab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.AllowDrop = True
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(8, 304)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(452, 88)
        Me.ListBox1.TabIndex = 100
        '
        'Tab
        '
        Me.Tab.Controls.Add(Me.TabPage1)
        Me.Tab.Controls.Add(Me.TabPage2)
        Me.Tab.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab.Location = New System.Drawing.Point(8, 11)
        Me.Tab.Name = "Tab"
        Me.Tab.SelectedIndex = 0
        Me.Tab.Size = New System.Drawing.Size(452, 218)
        Me.Tab.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.DSP_sha512_1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.sha512_lbl1)
        Me.TabPage1.Controls.Add(Me.clear_btn1)
        Me.TabPage1.Controls.Add(Me.fSelect_btn1)
        Me.TabPage1.Controls.Add(Me.DSP_sha256_1)
        Me.TabPage1.Controls.Add(Me.DSP_sha1_1)
        Me.TabPage1.Controls.Add(Me.DSP_md5_1)
        Me.TabPage1.Controls.Add(Me.DSP_fName1)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.sha256_lbl1)
        Me.TabPage1.Controls.Add(Me.sha1_lbl1)
        Me.TabPage1.Controls.Add(Me.md5_lbl1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.fName_lbl1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(444, 192)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ファイル１"
        '
        'clear_btn1
        '
        Me.clear_btn1.Location = New System.Drawing.Point(362, 34)
        Me.clear_btn1.Name = "clear_btn1"
        Me.clear_btn1.Size = New System.Drawing.Size(75, 23)
        Me.clear_btn1.TabIndex = 16
        Me.clear_btn1.Text = "クリア"
        Me.clear_btn1.UseVisualStyleBackColor = True
        '
        'fSelect_btn1
        '
        Me.fSelect_btn1.Location = New System.Drawing.Point(362, 9)
        Me.fSelect_btn1.Name = "fSelect_btn1"
        Me.fSelect_btn1.Size = New System.Drawing.Size(75, 23)
        Me.fSelect_btn1.TabIndex = 15
        Me.fSelect_btn1.Text = "選　択"
        Me.fSelect_btn1.UseVisualStyleBackColor = True
        '
        'DSP_sha256_1
        '
        Me.DSP_sha256_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSP_sha256_1.Location = New System.Drawing.Point(103, 85)
        Me.DSP_sha256_1.Name = "DSP_sha256_1"
        Me.DSP_sha256_1.Size = New System.Drawing.Size(248, 33)
        Me.DSP_sha256_1.TabIndex = 14
        Me.DSP_sha256_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DSP_sha1_1
        '
        Me.DSP_sha1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSP_sha1_1.Location = New System.Drawing.Point(103, 60)
        Me.DSP_sha1_1.Name = "DSP_sha1_1"
        Me.DSP_sha1_1.Size = New System.Drawing.Size(248, 20)
        Me.DSP_sha1_1.TabIndex = 13
        Me.DSP_sha1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DSP_md5_1
        '
        Me.DSP_md5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSP_md5_1.Location = New System.Drawing.Point(103, 35)
        Me.DSP_md5_1.Name = "DSP_md5_1"
        Me.DSP_md5_1.Size = New System.Drawing.Size(248, 20)
        Me.DSP_md5_1.TabIndex = 12
        Me.DSP_md5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DSP_fName1
        '
        Me.DSP_fName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSP_fName1.Location = New System.Drawing.Point(103, 10)
        Me.DSP_fName1.Name = "DSP_fName1"
        Me.DSP_fName1.Size = New System.Drawing.Size(248, 20)
        Me.DSP_fName1.TabIndex = 11
        Me.DSP_fName1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(79, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 20)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "："
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(79, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 20)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "："
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(79, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 20)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "："
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sha256_lbl1
        '
        Me.sha256_lbl1.Location = New System.Drawing.Point(8, 85)
        Me.sha256_lbl1.Name = "sha256_lbl1"
        Me.sha256_lbl1.Size = New System.Drawing.Size(65, 20)
        Me.sha256_lbl1.TabIndex = 7
        Me.sha256_lbl1.Text = "sha256"
        Me.sha256_lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sha1_lbl1
        '
        Me.sha1_lbl1.Location = New System.Drawing.Point(8, 60)
        Me.sha1_lbl1.Name = "sha1_lbl1"
        Me.sha1_lbl1.Size = New System.Drawing.Size(65, 20)
        Me.sha1_lbl1.TabIndex = 6
        Me.sha1_lbl1.Text = "sha1"
        Me.sha1_lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'md5_lbl1
        '
        Me.md5_lbl1.Location = New System.Drawing.Point(8, 35)
        Me.md5_lbl1.Name = "md5_lbl1"
        Me.md5_lbl1.Size = New System.Drawing.Size(65, 20)
        Me.md5_lbl1.TabIndex = 5
        Me.md5_lbl1.Text = "md5"
        Me.md5_lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(79, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fName_lbl1
        '
        Me.fName_lbl1.Location = New System.Drawing.Point(8, 10)
        Me.fName_lbl1.Name = "fName_lbl1"
        Me.fName_lbl1.Size = New System.Drawing.Size(65, 20)
        Me.fName_lbl1.TabIndex = 3
        Me.fName_lbl1.Text = "ファイル名"
        Me.fName_lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.DSP_sha512_2)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.sha512_lbl2)
        Me.TabPage2.Controls.Add(Me.DSP_sha1_2)
        Me.TabPage2.Controls.Add(Me.clear_btn2)
        Me.TabPage2.Controls.Add(Me.fSelect_btn2)
        Me.TabPage2.Controls.Add(Me.DSP_sha256_2)
        Me.TabPage2.Controls.Add(Me.DSP_md5_2)
        Me.TabPage2.Controls.Add(Me.DSP_fName2)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.sha256_lbl2)
        Me.TabPage2.Controls.Add(Me.sha1_lbl2)
        Me.TabPage2.Controls.Add(Me.md5_lbl2)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.fName_lbl2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(444, 192)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "ファイル２"
        '
        'DSP_sha1_2
        '
        Me.DSP_sha1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSP_sha1_2.Location = New System.Drawing.Point(103, 60)
        Me.DSP_sha1_2.Name = "DSP_sha1_2"
        Me.DSP_sha1_2.Size = New System.Drawing.Size(248, 20)
        Me.DSP_sha1_2.TabIndex = 31
        Me.DSP_sha1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'clear_btn2
        '
        Me.clear_btn2.Location = New System.Drawing.Point(362, 34)
        Me.clear_btn2.Name = "clear_btn2"
        Me.clear_btn2.Size = New System.Drawing.Size(75, 23)
        Me.clear_btn2.TabIndex = 30
        Me.clear_btn2.Text = "クリア"
        Me.clear_btn2.UseVisualStyleBackColor = True
        '
        'fSelect_btn2
        '
        Me.fSelect_btn2.Location = New System.Drawing.Point(362, 9)
        Me.fSelect_btn2.Name = "fSelect_btn2"
        Me.fSelect_btn2.Size = New System.Drawing.Size(75, 23)
        Me.fSelect_btn2.TabIndex = 29
        Me.fSelect_btn2.Text = "選　択"
        Me.fSelect_btn2.UseVisualStyleBackColor = True
        '
        'DSP_sha256_2
        '
        Me.DSP_sha256_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSP_sha256_2.Location = New System.Drawing.Point(103, 85)
        Me.DSP_sha256_2.Name = "DSP_sha256_2"
        Me.DSP_sha256_2.Size = New System.Drawing.Size(248, 33)
        Me.DSP_sha256_2.TabIndex = 28
        Me.DSP_sha256_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DSP_md5_2
        '
        Me.DSP_md5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSP_md5_2.Location = New System.Drawing.Point(103, 35)
        Me.DSP_md5_2.Name = "DSP_md5_2"
        Me.DSP_md5_2.Size = New System.Drawing.Size(248, 20)
        Me.DSP_md5_2.TabIndex = 26
        Me.DSP_md5_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DSP_fName2
        '
        Me.DSP_fName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSP_fName2.Location = New System.Drawing.Point(103, 10)
        Me.DSP_fName2.Name = "DSP_fName2"
        Me.DSP_fName2.Size = New System.Drawing.Size(248, 20)
        Me.DSP_fName2.TabIndex = 25
        Me.DSP_fName2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(79, 35)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 20)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "："
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(79, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 20)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "："
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(79, 85)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 20)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "："
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sha256_lbl2
        '
        Me.sha256_lbl2.Location = New System.Drawing.Point(8, 85)
        Me.sha256_lbl2.Name = "sha256_lbl2"
        Me.sha256_lbl2.Size = New System.Drawing.Size(65, 20)
        Me.sha256_lbl2.TabIndex = 21
        Me.sha256_lbl2.Text = "sha256"
        Me.sha256_lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sha1_lbl2
        '
        Me.sha1_lbl2.Location = New System.Drawing.Point(8, 60)
        Me.sha1_lbl2.Name = "sha1_lbl2"
        Me.sha1_lbl2.Size = New System.Drawing.Size(65, 20)
        Me.sha1_lbl2.TabIndex = 20
        Me.sha1_lbl2.Text = "sha1"
        Me.sha1_lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'md5_lbl2
        '
        Me.md5_lbl2.Location = New System.Drawing.Point(8, 35)
        Me.md5_lbl2.Name = "md5_lbl2"
        Me.md5_lbl2.Size = New System.Drawing.Size(65, 20)
        Me.md5_lbl2.TabIndex = 19
        Me.md5_lbl2.Text = "md5"
        Me.md5_lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(79, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(18, 20)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "："
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fName_lbl2
        '
        Me.fName_lbl2.Location = New System.Drawing.Point(8, 10)
        Me.fName_lbl2.Name = "fName_lbl2"
        Me.fName_lbl2.Size = New System.Drawing.Size(65, 20)
        Me.fName_lbl2.TabIndex = 17
        Me.fName_lbl2.Text = "ファイル名"
        Me.fName_lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CL
        '
        Me.CL.AutoSize = True
        Me.CL.Location = New System.Drawing.Point(120, 89)
        Me.CL.Name = "CL"
        Me.CL.Size = New System.Drawing.Size(35, 16)
        Me.CL.TabIndex = 0
        Me.CL.TabStop = True
        Me.CL.Text = "CL"
        Me.CL.UseVisualStyleBackColor = True
        '
        'end_btn
        '
        Me.end_btn.ForeColor = System.Drawing.Color.Blue
        Me.end_btn.Location = New System.Drawing.Point(374, 236)
        Me.end_btn.Name = "end_btn"
        Me.end_btn.Size = New System.Drawing.Size(75, 23)
        Me.end_btn.TabIndex = 17
        Me.end_btn.Text = "終　了"
        Me.end_btn.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(20, 237)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 20)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "比較結果"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(91, 237)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 20)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "："
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DSP
        '
        Me.DSP.BackColor = System.Drawing.SystemColors.Control
        Me.DSP.Location = New System.Drawing.Point(115, 237)
        Me.DSP.Name = "DSP"
        Me.DSP.Size = New System.Drawing.Size(167, 20)
        Me.DSP.TabIndex = 17
        Me.DSP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'saveBtn
        '
        Me.saveBtn.ForeColor = System.Drawing.Color.Blue
        Me.saveBtn.Location = New System.Drawing.Point(288, 236)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(75, 23)
        Me.saveBtn.TabIndex = 101
        Me.saveBtn.Text = "結果保存"
        Me.saveBtn.UseVisualStyleBackColor = True
        '
        'DSP_sha512_1
        '
        Me.DSP_sha512_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSP_sha512_1.Location = New System.Drawing.Point(103, 123)
        Me.DSP_sha512_1.Name = "DSP_sha512_1"
        Me.DSP_sha512_1.Size = New System.Drawing.Size(248, 58)
        Me.DSP_sha512_1.TabIndex = 19
        Me.DSP_sha512_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(79, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 20)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sha512_lbl1
        '
        Me.sha512_lbl1.Location = New System.Drawing.Point(8, 123)
        Me.sha512_lbl1.Name = "sha512_lbl1"
        Me.sha512_lbl1.Size = New System.Drawing.Size(65, 20)
        Me.sha512_lbl1.TabIndex = 17
        Me.sha512_lbl1.Text = "sha512"
        Me.sha512_lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DSP_sha512_2
        '
        Me.DSP_sha512_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSP_sha512_2.Location = New System.Drawing.Point(103, 123)
        Me.DSP_sha512_2.Name = "DSP_sha512_2"
        Me.DSP_sha512_2.Size = New System.Drawing.Size(248, 58)
        Me.DSP_sha512_2.TabIndex = 34
        Me.DSP_sha512_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(79, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 20)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sha512_lbl2
        '
        Me.sha512_lbl2.Location = New System.Drawing.Point(8, 123)
        Me.sha512_lbl2.Name = "sha512_lbl2"
        Me.sha512_lbl2.Size = New System.Drawing.Size(65, 20)
        Me.sha512_lbl2.TabIndex = 32
        Me.sha512_lbl2.Text = "sha512"
        Me.sha512_lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Main
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 264)
        Me.ControlBox = False
        Me.Controls.Add(Me.saveBtn)
        Me.Controls.Add(Me.DSP)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.end_btn)
        Me.Controls.Add(Me.Tab)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.CL)
        Me.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "hash check　ver1.0"
        Me.Tab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents clear_btn1 As System.Windows.Forms.Button
    Friend WithEvents fSelect_btn1 As System.Windows.Forms.Button
    Friend WithEvents DSP_sha256_1 As System.Windows.Forms.Label
    Friend WithEvents DSP_sha1_1 As System.Windows.Forms.Label
    Friend WithEvents DSP_md5_1 As System.Windows.Forms.Label
    Friend WithEvents DSP_fName1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sha256_lbl1 As System.Windows.Forms.Label
    Friend WithEvents sha1_lbl1 As System.Windows.Forms.Label
    Friend WithEvents md5_lbl1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents fName_lbl1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CL As System.Windows.Forms.RadioButton
    Friend WithEvents end_btn As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents clear_btn2 As System.Windows.Forms.Button
    Friend WithEvents fSelect_btn2 As System.Windows.Forms.Button
    Friend WithEvents DSP_sha256_2 As System.Windows.Forms.Label
    Friend WithEvents DSP_md5_2 As System.Windows.Forms.Label
    Friend WithEvents DSP_fName2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sha256_lbl2 As System.Windows.Forms.Label
    Friend WithEvents sha1_lbl2 As System.Windows.Forms.Label
    Friend WithEvents md5_lbl2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents fName_lbl2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DSP As System.Windows.Forms.Label
    Friend WithEvents DSP_sha1_2 As System.Windows.Forms.Label
    Friend WithEvents saveBtn As System.Windows.Forms.Button
    Friend WithEvents DSP_sha512_1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sha512_lbl1 As System.Windows.Forms.Label
    Friend WithEvents DSP_sha512_2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sha512_lbl2 As System.Windows.Forms.Label

End Class
