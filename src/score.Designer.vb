<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class score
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(score))
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.TextBox011 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox012 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox095 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox085 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox075 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox065 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox055 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox045 = New System.Windows.Forms.TextBox
        Me.TextBox035 = New System.Windows.Forms.TextBox
        Me.TextBox025 = New System.Windows.Forms.TextBox
        Me.TextBox015 = New System.Windows.Forms.TextBox
        Me.TextBox021 = New System.Windows.Forms.TextBox
        Me.TextBox071 = New System.Windows.Forms.TextBox
        Me.TextBox072 = New System.Windows.Forms.TextBox
        Me.TextBox081 = New System.Windows.Forms.TextBox
        Me.TextBox082 = New System.Windows.Forms.TextBox
        Me.TextBox062 = New System.Windows.Forms.TextBox
        Me.TextBox061 = New System.Windows.Forms.TextBox
        Me.TextBox052 = New System.Windows.Forms.TextBox
        Me.TextBox051 = New System.Windows.Forms.TextBox
        Me.TextBox042 = New System.Windows.Forms.TextBox
        Me.ProgressBar9 = New System.Windows.Forms.ProgressBar
        Me.TextBox041 = New System.Windows.Forms.TextBox
        Me.ProgressBar8 = New System.Windows.Forms.ProgressBar
        Me.TextBox032 = New System.Windows.Forms.TextBox
        Me.ProgressBar7 = New System.Windows.Forms.ProgressBar
        Me.TextBox031 = New System.Windows.Forms.TextBox
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar
        Me.TextBox022 = New System.Windows.Forms.TextBox
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.TextBox092 = New System.Windows.Forms.TextBox
        Me.TextBox091 = New System.Windows.Forms.TextBox
        Me.Label016 = New System.Windows.Forms.Label
        Me.TextBox094 = New System.Windows.Forms.TextBox
        Me.Label026 = New System.Windows.Forms.Label
        Me.TextBox084 = New System.Windows.Forms.TextBox
        Me.Label036 = New System.Windows.Forms.Label
        Me.TextBox074 = New System.Windows.Forms.TextBox
        Me.Label046 = New System.Windows.Forms.Label
        Me.TextBox064 = New System.Windows.Forms.TextBox
        Me.Label056 = New System.Windows.Forms.Label
        Me.TextBox054 = New System.Windows.Forms.TextBox
        Me.Label066 = New System.Windows.Forms.Label
        Me.TextBox044 = New System.Windows.Forms.TextBox
        Me.Label076 = New System.Windows.Forms.Label
        Me.TextBox034 = New System.Windows.Forms.TextBox
        Me.Label086 = New System.Windows.Forms.Label
        Me.TextBox024 = New System.Windows.Forms.TextBox
        Me.Label096 = New System.Windows.Forms.Label
        Me.TextBox093 = New System.Windows.Forms.TextBox
        Me.TextBox013 = New System.Windows.Forms.TextBox
        Me.TextBox083 = New System.Windows.Forms.TextBox
        Me.TextBox014 = New System.Windows.Forms.TextBox
        Me.TextBox073 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox063 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox053 = New System.Windows.Forms.TextBox
        Me.TextBox023 = New System.Windows.Forms.TextBox
        Me.TextBox043 = New System.Windows.Forms.TextBox
        Me.TextBox033 = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(133, 296)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(121, 23)
        Me.Button8.TabIndex = 239
        Me.Button8.Text = "目標スコアの変更"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(513, 350)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(156, 23)
        Me.Button4.TabIndex = 199
        Me.Button4.Text = "トレーニング状況をメモにコピー"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(260, 296)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(121, 23)
        Me.Button5.TabIndex = 200
        Me.Button5.Text = "自己ベストのクリア"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(141, 263)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(109, 19)
        Me.TextBox2.TabIndex = 221
        Me.TextBox2.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(6, 266)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(135, 12)
        Me.Label16.TabIndex = 220
        Me.Label16.Text = "今日のトレーニング時間："
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(407, 350)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 23)
        Me.Button6.TabIndex = 222
        Me.Button6.Text = "メモのクリア"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'TextBox011
        '
        Me.TextBox011.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox011.Location = New System.Drawing.Point(210, 38)
        Me.TextBox011.Name = "TextBox011"
        Me.TextBox011.ReadOnly = True
        Me.TextBox011.Size = New System.Drawing.Size(40, 19)
        Me.TextBox011.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(622, 383)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 241
        Me.Button1.Text = "キャンセル"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(347, 263)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(34, 19)
        Me.TextBox4.TabIndex = 241
        Me.TextBox4.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(251, 266)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 12)
        Me.Label15.TabIndex = 240
        Me.Label15.Text = "トレーニング日数："
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(6, 141)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 12)
        Me.Label7.TabIndex = 89
        Me.Label7.Text = "ステージ5（子音）："
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 6)
        Me.TextBox1.MaxLength = 10000000
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(663, 290)
        Me.TextBox1.TabIndex = 20
        Me.TextBox1.WordWrap = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.TextBox011)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.TextBox012)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBox095)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBox085)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.TextBox075)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TextBox065)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.TextBox055)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.TextBox045)
        Me.TabPage1.Controls.Add(Me.TextBox035)
        Me.TabPage1.Controls.Add(Me.TextBox025)
        Me.TabPage1.Controls.Add(Me.TextBox015)
        Me.TabPage1.Controls.Add(Me.TextBox021)
        Me.TabPage1.Controls.Add(Me.TextBox071)
        Me.TabPage1.Controls.Add(Me.TextBox072)
        Me.TabPage1.Controls.Add(Me.TextBox081)
        Me.TabPage1.Controls.Add(Me.TextBox082)
        Me.TabPage1.Controls.Add(Me.TextBox062)
        Me.TabPage1.Controls.Add(Me.TextBox061)
        Me.TabPage1.Controls.Add(Me.TextBox052)
        Me.TabPage1.Controls.Add(Me.TextBox051)
        Me.TabPage1.Controls.Add(Me.TextBox042)
        Me.TabPage1.Controls.Add(Me.ProgressBar9)
        Me.TabPage1.Controls.Add(Me.TextBox041)
        Me.TabPage1.Controls.Add(Me.ProgressBar8)
        Me.TabPage1.Controls.Add(Me.TextBox032)
        Me.TabPage1.Controls.Add(Me.ProgressBar7)
        Me.TabPage1.Controls.Add(Me.TextBox031)
        Me.TabPage1.Controls.Add(Me.ProgressBar6)
        Me.TabPage1.Controls.Add(Me.TextBox022)
        Me.TabPage1.Controls.Add(Me.ProgressBar5)
        Me.TabPage1.Controls.Add(Me.ProgressBar4)
        Me.TabPage1.Controls.Add(Me.ProgressBar3)
        Me.TabPage1.Controls.Add(Me.ProgressBar2)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.TextBox092)
        Me.TabPage1.Controls.Add(Me.TextBox091)
        Me.TabPage1.Controls.Add(Me.Label016)
        Me.TabPage1.Controls.Add(Me.TextBox094)
        Me.TabPage1.Controls.Add(Me.Label026)
        Me.TabPage1.Controls.Add(Me.TextBox084)
        Me.TabPage1.Controls.Add(Me.Label036)
        Me.TabPage1.Controls.Add(Me.TextBox074)
        Me.TabPage1.Controls.Add(Me.Label046)
        Me.TabPage1.Controls.Add(Me.TextBox064)
        Me.TabPage1.Controls.Add(Me.Label056)
        Me.TabPage1.Controls.Add(Me.TextBox054)
        Me.TabPage1.Controls.Add(Me.Label066)
        Me.TabPage1.Controls.Add(Me.TextBox044)
        Me.TabPage1.Controls.Add(Me.Label076)
        Me.TabPage1.Controls.Add(Me.TextBox034)
        Me.TabPage1.Controls.Add(Me.Label086)
        Me.TabPage1.Controls.Add(Me.TextBox024)
        Me.TabPage1.Controls.Add(Me.Label096)
        Me.TabPage1.Controls.Add(Me.TextBox093)
        Me.TabPage1.Controls.Add(Me.TextBox013)
        Me.TabPage1.Controls.Add(Me.TextBox083)
        Me.TabPage1.Controls.Add(Me.TextBox014)
        Me.TabPage1.Controls.Add(Me.TextBox073)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.TextBox063)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.TextBox053)
        Me.TabPage1.Controls.Add(Me.TextBox023)
        Me.TabPage1.Controls.Add(Me.TextBox043)
        Me.TabPage1.Controls.Add(Me.TextBox033)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(681, 331)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "各ステージの状況"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(397, 296)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(126, 23)
        Me.Button7.TabIndex = 224
        Me.Button7.Text = "直近スコアのクリア"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(159, 16)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(12, 12)
        Me.Label33.TabIndex = 238
        Me.Label33.Text = "]"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(395, 266)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(137, 12)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "トレーニング時間総合計："
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(539, 263)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(130, 19)
        Me.TextBox3.TabIndex = 100
        Me.TextBox3.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(4, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(12, 12)
        Me.Label32.TabIndex = 237
        Me.Label32.Text = "["
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(539, 296)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 23)
        Me.Button3.TabIndex = 201
        Me.Button3.Text = "全情報のクリア"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TextBox012
        '
        Me.TextBox012.Location = New System.Drawing.Point(301, 38)
        Me.TextBox012.Name = "TextBox012"
        Me.TextBox012.ReadOnly = True
        Me.TextBox012.Size = New System.Drawing.Size(80, 19)
        Me.TextBox012.TabIndex = 1
        Me.TextBox012.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(19, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 12)
        Me.Label2.TabIndex = 236
        Me.Label2.Text = "9999/99/99 hh:mm:ss"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 12)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "ステージ1（子音）："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(207, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 12)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "自己ベスト(/目標スコア)・更新日"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(6, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 12)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "ステージ2（子音）："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(6, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 12)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "ステージ3（母音）："
        '
        'TextBox095
        '
        Me.TextBox095.Location = New System.Drawing.Point(397, 238)
        Me.TextBox095.Name = "TextBox095"
        Me.TextBox095.ReadOnly = True
        Me.TextBox095.Size = New System.Drawing.Size(40, 19)
        Me.TextBox095.TabIndex = 232
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(6, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 12)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "ステージ4（母音）："
        '
        'TextBox085
        '
        Me.TextBox085.Location = New System.Drawing.Point(397, 213)
        Me.TextBox085.Name = "TextBox085"
        Me.TextBox085.ReadOnly = True
        Me.TextBox085.Size = New System.Drawing.Size(40, 19)
        Me.TextBox085.TabIndex = 231
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(6, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 12)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "ステージ6（子音）："
        '
        'TextBox075
        '
        Me.TextBox075.Location = New System.Drawing.Point(397, 188)
        Me.TextBox075.Name = "TextBox075"
        Me.TextBox075.ReadOnly = True
        Me.TextBox075.Size = New System.Drawing.Size(40, 19)
        Me.TextBox075.TabIndex = 230
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(6, 191)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 12)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "ステージ7（母音）："
        '
        'TextBox065
        '
        Me.TextBox065.Location = New System.Drawing.Point(397, 163)
        Me.TextBox065.Name = "TextBox065"
        Me.TextBox065.ReadOnly = True
        Me.TextBox065.Size = New System.Drawing.Size(40, 19)
        Me.TextBox065.TabIndex = 229
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(6, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 12)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "ステージ8（子音）："
        '
        'TextBox055
        '
        Me.TextBox055.Location = New System.Drawing.Point(397, 138)
        Me.TextBox055.Name = "TextBox055"
        Me.TextBox055.ReadOnly = True
        Me.TextBox055.Size = New System.Drawing.Size(40, 19)
        Me.TextBox055.TabIndex = 228
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(6, 241)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 12)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "総合ステージ："
        '
        'TextBox045
        '
        Me.TextBox045.Location = New System.Drawing.Point(397, 113)
        Me.TextBox045.Name = "TextBox045"
        Me.TextBox045.ReadOnly = True
        Me.TextBox045.Size = New System.Drawing.Size(40, 19)
        Me.TextBox045.TabIndex = 227
        '
        'TextBox035
        '
        Me.TextBox035.Location = New System.Drawing.Point(397, 88)
        Me.TextBox035.Name = "TextBox035"
        Me.TextBox035.ReadOnly = True
        Me.TextBox035.Size = New System.Drawing.Size(40, 19)
        Me.TextBox035.TabIndex = 226
        '
        'TextBox025
        '
        Me.TextBox025.Location = New System.Drawing.Point(397, 63)
        Me.TextBox025.Name = "TextBox025"
        Me.TextBox025.ReadOnly = True
        Me.TextBox025.Size = New System.Drawing.Size(40, 19)
        Me.TextBox025.TabIndex = 225
        '
        'TextBox015
        '
        Me.TextBox015.Location = New System.Drawing.Point(397, 38)
        Me.TextBox015.Name = "TextBox015"
        Me.TextBox015.ReadOnly = True
        Me.TextBox015.Size = New System.Drawing.Size(40, 19)
        Me.TextBox015.TabIndex = 223
        '
        'TextBox021
        '
        Me.TextBox021.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox021.Location = New System.Drawing.Point(210, 63)
        Me.TextBox021.Name = "TextBox021"
        Me.TextBox021.ReadOnly = True
        Me.TextBox021.Size = New System.Drawing.Size(40, 19)
        Me.TextBox021.TabIndex = 2
        '
        'TextBox071
        '
        Me.TextBox071.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox071.Location = New System.Drawing.Point(210, 188)
        Me.TextBox071.Name = "TextBox071"
        Me.TextBox071.ReadOnly = True
        Me.TextBox071.Size = New System.Drawing.Size(40, 19)
        Me.TextBox071.TabIndex = 7
        '
        'TextBox072
        '
        Me.TextBox072.Location = New System.Drawing.Point(301, 188)
        Me.TextBox072.Name = "TextBox072"
        Me.TextBox072.ReadOnly = True
        Me.TextBox072.Size = New System.Drawing.Size(80, 19)
        Me.TextBox072.TabIndex = 100
        Me.TextBox072.TabStop = False
        '
        'TextBox081
        '
        Me.TextBox081.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox081.Location = New System.Drawing.Point(210, 213)
        Me.TextBox081.Name = "TextBox081"
        Me.TextBox081.ReadOnly = True
        Me.TextBox081.Size = New System.Drawing.Size(40, 19)
        Me.TextBox081.TabIndex = 8
        '
        'TextBox082
        '
        Me.TextBox082.Location = New System.Drawing.Point(301, 213)
        Me.TextBox082.Name = "TextBox082"
        Me.TextBox082.ReadOnly = True
        Me.TextBox082.Size = New System.Drawing.Size(80, 19)
        Me.TextBox082.TabIndex = 102
        Me.TextBox082.TabStop = False
        '
        'TextBox062
        '
        Me.TextBox062.Location = New System.Drawing.Point(301, 163)
        Me.TextBox062.Name = "TextBox062"
        Me.TextBox062.ReadOnly = True
        Me.TextBox062.Size = New System.Drawing.Size(80, 19)
        Me.TextBox062.TabIndex = 104
        Me.TextBox062.TabStop = False
        '
        'TextBox061
        '
        Me.TextBox061.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox061.Location = New System.Drawing.Point(210, 163)
        Me.TextBox061.Name = "TextBox061"
        Me.TextBox061.ReadOnly = True
        Me.TextBox061.Size = New System.Drawing.Size(40, 19)
        Me.TextBox061.TabIndex = 6
        '
        'TextBox052
        '
        Me.TextBox052.Location = New System.Drawing.Point(301, 138)
        Me.TextBox052.Name = "TextBox052"
        Me.TextBox052.ReadOnly = True
        Me.TextBox052.Size = New System.Drawing.Size(80, 19)
        Me.TextBox052.TabIndex = 106
        Me.TextBox052.TabStop = False
        '
        'TextBox051
        '
        Me.TextBox051.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox051.Location = New System.Drawing.Point(210, 138)
        Me.TextBox051.Name = "TextBox051"
        Me.TextBox051.ReadOnly = True
        Me.TextBox051.Size = New System.Drawing.Size(40, 19)
        Me.TextBox051.TabIndex = 5
        '
        'TextBox042
        '
        Me.TextBox042.Location = New System.Drawing.Point(301, 113)
        Me.TextBox042.Name = "TextBox042"
        Me.TextBox042.ReadOnly = True
        Me.TextBox042.Size = New System.Drawing.Size(80, 19)
        Me.TextBox042.TabIndex = 108
        Me.TextBox042.TabStop = False
        '
        'ProgressBar9
        '
        Me.ProgressBar9.Location = New System.Drawing.Point(114, 238)
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.ProgressBar9.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar9.TabIndex = 212
        '
        'TextBox041
        '
        Me.TextBox041.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox041.Location = New System.Drawing.Point(210, 113)
        Me.TextBox041.Name = "TextBox041"
        Me.TextBox041.ReadOnly = True
        Me.TextBox041.Size = New System.Drawing.Size(40, 19)
        Me.TextBox041.TabIndex = 4
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Location = New System.Drawing.Point(114, 213)
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar8.TabIndex = 211
        '
        'TextBox032
        '
        Me.TextBox032.Location = New System.Drawing.Point(301, 88)
        Me.TextBox032.Name = "TextBox032"
        Me.TextBox032.ReadOnly = True
        Me.TextBox032.Size = New System.Drawing.Size(80, 19)
        Me.TextBox032.TabIndex = 110
        Me.TextBox032.TabStop = False
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Location = New System.Drawing.Point(114, 188)
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar7.TabIndex = 210
        '
        'TextBox031
        '
        Me.TextBox031.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox031.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox031.Location = New System.Drawing.Point(210, 88)
        Me.TextBox031.Name = "TextBox031"
        Me.TextBox031.ReadOnly = True
        Me.TextBox031.Size = New System.Drawing.Size(40, 19)
        Me.TextBox031.TabIndex = 3
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(114, 163)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar6.TabIndex = 209
        '
        'TextBox022
        '
        Me.TextBox022.Location = New System.Drawing.Point(301, 63)
        Me.TextBox022.Name = "TextBox022"
        Me.TextBox022.ReadOnly = True
        Me.TextBox022.Size = New System.Drawing.Size(80, 19)
        Me.TextBox022.TabIndex = 112
        Me.TextBox022.TabStop = False
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(114, 138)
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar5.TabIndex = 208
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(114, 113)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar4.TabIndex = 207
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(114, 88)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar3.TabIndex = 206
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(114, 63)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar2.TabIndex = 205
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(114, 38)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(90, 19)
        Me.ProgressBar1.TabIndex = 204
        '
        'TextBox092
        '
        Me.TextBox092.Location = New System.Drawing.Point(301, 238)
        Me.TextBox092.Name = "TextBox092"
        Me.TextBox092.ReadOnly = True
        Me.TextBox092.Size = New System.Drawing.Size(80, 19)
        Me.TextBox092.TabIndex = 117
        Me.TextBox092.TabStop = False
        '
        'TextBox091
        '
        Me.TextBox091.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox091.Location = New System.Drawing.Point(210, 238)
        Me.TextBox091.Name = "TextBox091"
        Me.TextBox091.ReadOnly = True
        Me.TextBox091.Size = New System.Drawing.Size(40, 19)
        Me.TextBox091.TabIndex = 9
        '
        'Label016
        '
        Me.Label016.AutoSize = True
        Me.Label016.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label016.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label016.Location = New System.Drawing.Point(251, 41)
        Me.Label016.Name = "Label016"
        Me.Label016.Size = New System.Drawing.Size(43, 12)
        Me.Label016.TabIndex = 127
        Me.Label016.Text = "(/xxx)"
        '
        'TextBox094
        '
        Me.TextBox094.Location = New System.Drawing.Point(539, 238)
        Me.TextBox094.Name = "TextBox094"
        Me.TextBox094.ReadOnly = True
        Me.TextBox094.Size = New System.Drawing.Size(130, 19)
        Me.TextBox094.TabIndex = 161
        Me.TextBox094.TabStop = False
        '
        'Label026
        '
        Me.Label026.AutoSize = True
        Me.Label026.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label026.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label026.Location = New System.Drawing.Point(251, 66)
        Me.Label026.Name = "Label026"
        Me.Label026.Size = New System.Drawing.Size(43, 12)
        Me.Label026.TabIndex = 128
        Me.Label026.Text = "(/xxx)"
        '
        'TextBox084
        '
        Me.TextBox084.Location = New System.Drawing.Point(539, 213)
        Me.TextBox084.Name = "TextBox084"
        Me.TextBox084.ReadOnly = True
        Me.TextBox084.Size = New System.Drawing.Size(130, 19)
        Me.TextBox084.TabIndex = 160
        Me.TextBox084.TabStop = False
        '
        'Label036
        '
        Me.Label036.AutoSize = True
        Me.Label036.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label036.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label036.Location = New System.Drawing.Point(251, 91)
        Me.Label036.Name = "Label036"
        Me.Label036.Size = New System.Drawing.Size(43, 12)
        Me.Label036.TabIndex = 129
        Me.Label036.Text = "(/xxx)"
        '
        'TextBox074
        '
        Me.TextBox074.Location = New System.Drawing.Point(539, 188)
        Me.TextBox074.Name = "TextBox074"
        Me.TextBox074.ReadOnly = True
        Me.TextBox074.Size = New System.Drawing.Size(130, 19)
        Me.TextBox074.TabIndex = 159
        Me.TextBox074.TabStop = False
        '
        'Label046
        '
        Me.Label046.AutoSize = True
        Me.Label046.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label046.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label046.Location = New System.Drawing.Point(251, 116)
        Me.Label046.Name = "Label046"
        Me.Label046.Size = New System.Drawing.Size(43, 12)
        Me.Label046.TabIndex = 130
        Me.Label046.Text = "(/xxx)"
        '
        'TextBox064
        '
        Me.TextBox064.Location = New System.Drawing.Point(539, 163)
        Me.TextBox064.Name = "TextBox064"
        Me.TextBox064.ReadOnly = True
        Me.TextBox064.Size = New System.Drawing.Size(130, 19)
        Me.TextBox064.TabIndex = 158
        Me.TextBox064.TabStop = False
        '
        'Label056
        '
        Me.Label056.AutoSize = True
        Me.Label056.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label056.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label056.Location = New System.Drawing.Point(251, 141)
        Me.Label056.Name = "Label056"
        Me.Label056.Size = New System.Drawing.Size(43, 12)
        Me.Label056.TabIndex = 131
        Me.Label056.Text = "(/xxx)"
        '
        'TextBox054
        '
        Me.TextBox054.Location = New System.Drawing.Point(539, 138)
        Me.TextBox054.Name = "TextBox054"
        Me.TextBox054.ReadOnly = True
        Me.TextBox054.Size = New System.Drawing.Size(130, 19)
        Me.TextBox054.TabIndex = 157
        Me.TextBox054.TabStop = False
        '
        'Label066
        '
        Me.Label066.AutoSize = True
        Me.Label066.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label066.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label066.Location = New System.Drawing.Point(251, 166)
        Me.Label066.Name = "Label066"
        Me.Label066.Size = New System.Drawing.Size(43, 12)
        Me.Label066.TabIndex = 132
        Me.Label066.Text = "(/xxx)"
        '
        'TextBox044
        '
        Me.TextBox044.Location = New System.Drawing.Point(539, 113)
        Me.TextBox044.Name = "TextBox044"
        Me.TextBox044.ReadOnly = True
        Me.TextBox044.Size = New System.Drawing.Size(130, 19)
        Me.TextBox044.TabIndex = 156
        Me.TextBox044.TabStop = False
        '
        'Label076
        '
        Me.Label076.AutoSize = True
        Me.Label076.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label076.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label076.Location = New System.Drawing.Point(251, 191)
        Me.Label076.Name = "Label076"
        Me.Label076.Size = New System.Drawing.Size(43, 12)
        Me.Label076.TabIndex = 133
        Me.Label076.Text = "(/xxx)"
        '
        'TextBox034
        '
        Me.TextBox034.Location = New System.Drawing.Point(539, 88)
        Me.TextBox034.Name = "TextBox034"
        Me.TextBox034.ReadOnly = True
        Me.TextBox034.Size = New System.Drawing.Size(130, 19)
        Me.TextBox034.TabIndex = 155
        Me.TextBox034.TabStop = False
        '
        'Label086
        '
        Me.Label086.AutoSize = True
        Me.Label086.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label086.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label086.Location = New System.Drawing.Point(251, 216)
        Me.Label086.Name = "Label086"
        Me.Label086.Size = New System.Drawing.Size(43, 12)
        Me.Label086.TabIndex = 134
        Me.Label086.Text = "(/xxx)"
        '
        'TextBox024
        '
        Me.TextBox024.Location = New System.Drawing.Point(539, 63)
        Me.TextBox024.Name = "TextBox024"
        Me.TextBox024.ReadOnly = True
        Me.TextBox024.Size = New System.Drawing.Size(130, 19)
        Me.TextBox024.TabIndex = 154
        Me.TextBox024.TabStop = False
        '
        'Label096
        '
        Me.Label096.AutoSize = True
        Me.Label096.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label096.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label096.Location = New System.Drawing.Point(251, 241)
        Me.Label096.Name = "Label096"
        Me.Label096.Size = New System.Drawing.Size(43, 12)
        Me.Label096.TabIndex = 135
        Me.Label096.Text = "(/xxx)"
        '
        'TextBox093
        '
        Me.TextBox093.Location = New System.Drawing.Point(443, 238)
        Me.TextBox093.Name = "TextBox093"
        Me.TextBox093.ReadOnly = True
        Me.TextBox093.Size = New System.Drawing.Size(80, 19)
        Me.TextBox093.TabIndex = 150
        Me.TextBox093.TabStop = False
        '
        'TextBox013
        '
        Me.TextBox013.Location = New System.Drawing.Point(443, 38)
        Me.TextBox013.Name = "TextBox013"
        Me.TextBox013.ReadOnly = True
        Me.TextBox013.Size = New System.Drawing.Size(80, 19)
        Me.TextBox013.TabIndex = 139
        Me.TextBox013.TabStop = False
        '
        'TextBox083
        '
        Me.TextBox083.Location = New System.Drawing.Point(443, 213)
        Me.TextBox083.Name = "TextBox083"
        Me.TextBox083.ReadOnly = True
        Me.TextBox083.Size = New System.Drawing.Size(80, 19)
        Me.TextBox083.TabIndex = 149
        Me.TextBox083.TabStop = False
        '
        'TextBox014
        '
        Me.TextBox014.Location = New System.Drawing.Point(539, 38)
        Me.TextBox014.Name = "TextBox014"
        Me.TextBox014.ReadOnly = True
        Me.TextBox014.Size = New System.Drawing.Size(130, 19)
        Me.TextBox014.TabIndex = 140
        Me.TextBox014.TabStop = False
        '
        'TextBox073
        '
        Me.TextBox073.Location = New System.Drawing.Point(443, 188)
        Me.TextBox073.Name = "TextBox073"
        Me.TextBox073.ReadOnly = True
        Me.TextBox073.Size = New System.Drawing.Size(80, 19)
        Me.TextBox073.TabIndex = 148
        Me.TextBox073.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(407, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(106, 12)
        Me.Label30.TabIndex = 141
        Me.Label30.Text = "直近スコア・更新日"
        '
        'TextBox063
        '
        Me.TextBox063.Location = New System.Drawing.Point(443, 163)
        Me.TextBox063.Name = "TextBox063"
        Me.TextBox063.ReadOnly = True
        Me.TextBox063.Size = New System.Drawing.Size(80, 19)
        Me.TextBox063.TabIndex = 147
        Me.TextBox063.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(546, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(117, 12)
        Me.Label31.TabIndex = 142
        Me.Label31.Text = "トレーニング時間累計"
        '
        'TextBox053
        '
        Me.TextBox053.Location = New System.Drawing.Point(443, 138)
        Me.TextBox053.Name = "TextBox053"
        Me.TextBox053.ReadOnly = True
        Me.TextBox053.Size = New System.Drawing.Size(80, 19)
        Me.TextBox053.TabIndex = 146
        Me.TextBox053.TabStop = False
        '
        'TextBox023
        '
        Me.TextBox023.Location = New System.Drawing.Point(443, 63)
        Me.TextBox023.Name = "TextBox023"
        Me.TextBox023.ReadOnly = True
        Me.TextBox023.Size = New System.Drawing.Size(80, 19)
        Me.TextBox023.TabIndex = 143
        Me.TextBox023.TabStop = False
        '
        'TextBox043
        '
        Me.TextBox043.Location = New System.Drawing.Point(443, 113)
        Me.TextBox043.Name = "TextBox043"
        Me.TextBox043.ReadOnly = True
        Me.TextBox043.Size = New System.Drawing.Size(80, 19)
        Me.TextBox043.TabIndex = 145
        Me.TextBox043.TabStop = False
        '
        'TextBox033
        '
        Me.TextBox033.Location = New System.Drawing.Point(443, 88)
        Me.TextBox033.Name = "TextBox033"
        Me.TextBox033.ReadOnly = True
        Me.TextBox033.Size = New System.Drawing.Size(80, 19)
        Me.TextBox033.TabIndex = 144
        Me.TextBox033.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(689, 357)
        Me.TabControl1.TabIndex = 242
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(681, 331)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "メモ"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(109, 302)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(156, 23)
        Me.Button9.TabIndex = 223
        Me.Button9.Text = "トレーニング状況をメモにコピー"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(3, 302)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 23)
        Me.Button10.TabIndex = 224
        Me.Button10.Text = "メモのクリア"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(541, 383)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 240
        Me.Button2.Text = "保存"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(6, 296)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(121, 23)
        Me.Button11.TabIndex = 242
        Me.Button11.Text = "トレーニング状況管理"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'score
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(712, 418)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "score"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "トレーニング状況"
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox011 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox012 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox095 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox085 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox075 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox065 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox055 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox045 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox035 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox025 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox015 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox021 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox071 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox072 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox081 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox082 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox062 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox061 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox052 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox051 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox042 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar9 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox041 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar8 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox032 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar7 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox031 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox022 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar5 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox092 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox091 As System.Windows.Forms.TextBox
    Friend WithEvents Label016 As System.Windows.Forms.Label
    Friend WithEvents TextBox094 As System.Windows.Forms.TextBox
    Friend WithEvents Label026 As System.Windows.Forms.Label
    Friend WithEvents TextBox084 As System.Windows.Forms.TextBox
    Friend WithEvents Label036 As System.Windows.Forms.Label
    Friend WithEvents TextBox074 As System.Windows.Forms.TextBox
    Friend WithEvents Label046 As System.Windows.Forms.Label
    Friend WithEvents TextBox064 As System.Windows.Forms.TextBox
    Friend WithEvents Label056 As System.Windows.Forms.Label
    Friend WithEvents TextBox054 As System.Windows.Forms.TextBox
    Friend WithEvents Label066 As System.Windows.Forms.Label
    Friend WithEvents TextBox044 As System.Windows.Forms.TextBox
    Friend WithEvents Label076 As System.Windows.Forms.Label
    Friend WithEvents TextBox034 As System.Windows.Forms.TextBox
    Friend WithEvents Label086 As System.Windows.Forms.Label
    Friend WithEvents TextBox024 As System.Windows.Forms.TextBox
    Friend WithEvents Label096 As System.Windows.Forms.Label
    Friend WithEvents TextBox093 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox013 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox083 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox014 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox073 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox063 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox053 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox023 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox043 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox033 As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
End Class
