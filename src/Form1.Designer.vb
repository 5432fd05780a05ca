Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Meisyou1 As System.Windows.Forms.TextBox
    Friend WithEvents Meisyou2 As System.Windows.Forms.TextBox
    Friend WithEvents Meisyou3 As System.Windows.Forms.TextBox
    Friend WithEvents Meisyou4 As System.Windows.Forms.TextBox
    Friend WithEvents Meisyou5 As System.Windows.Forms.TextBox
    Friend WithEvents Meisyou6 As System.Windows.Forms.TextBox
    Friend WithEvents Meisyou7 As System.Windows.Forms.TextBox
    Friend WithEvents Meisyou8 As System.Windows.Forms.TextBox
    Friend WithEvents Meisyou9 As System.Windows.Forms.TextBox
    Friend WithEvents Meisyou10 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi1 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi2 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi3 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi4 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi5 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi6 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi7 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi8 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi9 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi10 As System.Windows.Forms.TextBox
    Friend WithEvents Suuchi11 As System.Windows.Forms.TextBox
    Friend WithEvents Per1 As System.Windows.Forms.Label
    Friend WithEvents Per2 As System.Windows.Forms.Label
    Friend WithEvents Per3 As System.Windows.Forms.Label
    Friend WithEvents Per4 As System.Windows.Forms.Label
    Friend WithEvents Per5 As System.Windows.Forms.Label
    Friend WithEvents Per6 As System.Windows.Forms.Label
    Friend WithEvents Per7 As System.Windows.Forms.Label
    Friend WithEvents Per8 As System.Windows.Forms.Label
    Friend WithEvents Per9 As System.Windows.Forms.Label
    Friend WithEvents Per10 As System.Windows.Forms.Label
    Friend WithEvents Per11 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Suuchi1 = New System.Windows.Forms.TextBox()
        Me.Per1 = New System.Windows.Forms.Label()
        Me.Meisyou1 = New System.Windows.Forms.TextBox()
        Me.Meisyou2 = New System.Windows.Forms.TextBox()
        Me.Per2 = New System.Windows.Forms.Label()
        Me.Suuchi2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Meisyou3 = New System.Windows.Forms.TextBox()
        Me.Per3 = New System.Windows.Forms.Label()
        Me.Suuchi3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Meisyou4 = New System.Windows.Forms.TextBox()
        Me.Per4 = New System.Windows.Forms.Label()
        Me.Suuchi4 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Meisyou5 = New System.Windows.Forms.TextBox()
        Me.Per5 = New System.Windows.Forms.Label()
        Me.Suuchi5 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Meisyou6 = New System.Windows.Forms.TextBox()
        Me.Per6 = New System.Windows.Forms.Label()
        Me.Suuchi6 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Meisyou7 = New System.Windows.Forms.TextBox()
        Me.Per7 = New System.Windows.Forms.Label()
        Me.Suuchi7 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Meisyou8 = New System.Windows.Forms.TextBox()
        Me.Per8 = New System.Windows.Forms.Label()
        Me.Suuchi8 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Meisyou9 = New System.Windows.Forms.TextBox()
        Me.Per9 = New System.Windows.Forms.Label()
        Me.Suuchi9 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Meisyou10 = New System.Windows.Forms.TextBox()
        Me.Per10 = New System.Windows.Forms.Label()
        Me.Suuchi10 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Suuchi11 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Per11 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "項目1："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suuchi1
        '
        Me.Suuchi1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Suuchi1.Location = New System.Drawing.Point(272, 40)
        Me.Suuchi1.Name = "Suuchi1"
        Me.Suuchi1.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi1.TabIndex = 10
        Me.Suuchi1.Text = "0"
        Me.Suuchi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Per1
        '
        Me.Per1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per1.Location = New System.Drawing.Point(400, 40)
        Me.Per1.Name = "Per1"
        Me.Per1.Size = New System.Drawing.Size(88, 23)
        Me.Per1.TabIndex = 2
        Me.Per1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Meisyou1
        '
        Me.Meisyou1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Meisyou1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Meisyou1.Location = New System.Drawing.Point(80, 40)
        Me.Meisyou1.Name = "Meisyou1"
        Me.Meisyou1.Size = New System.Drawing.Size(168, 23)
        Me.Meisyou1.TabIndex = 0
        Me.Meisyou1.Text = "名称1"
        '
        'Meisyou2
        '
        Me.Meisyou2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Meisyou2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Meisyou2.Location = New System.Drawing.Point(80, 72)
        Me.Meisyou2.Name = "Meisyou2"
        Me.Meisyou2.Size = New System.Drawing.Size(168, 23)
        Me.Meisyou2.TabIndex = 1
        Me.Meisyou2.Text = "名称2"
        '
        'Per2
        '
        Me.Per2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per2.Location = New System.Drawing.Point(400, 72)
        Me.Per2.Name = "Per2"
        Me.Per2.Size = New System.Drawing.Size(88, 23)
        Me.Per2.TabIndex = 6
        Me.Per2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suuchi2
        '
        Me.Suuchi2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Suuchi2.Location = New System.Drawing.Point(272, 72)
        Me.Suuchi2.Name = "Suuchi2"
        Me.Suuchi2.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi2.TabIndex = 11
        Me.Suuchi2.Text = "0"
        Me.Suuchi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "項目2："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Meisyou3
        '
        Me.Meisyou3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Meisyou3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Meisyou3.Location = New System.Drawing.Point(80, 104)
        Me.Meisyou3.Name = "Meisyou3"
        Me.Meisyou3.Size = New System.Drawing.Size(168, 23)
        Me.Meisyou3.TabIndex = 2
        Me.Meisyou3.Text = "名称3"
        '
        'Per3
        '
        Me.Per3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per3.Location = New System.Drawing.Point(400, 104)
        Me.Per3.Name = "Per3"
        Me.Per3.Size = New System.Drawing.Size(88, 23)
        Me.Per3.TabIndex = 10
        Me.Per3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suuchi3
        '
        Me.Suuchi3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Suuchi3.Location = New System.Drawing.Point(272, 104)
        Me.Suuchi3.Name = "Suuchi3"
        Me.Suuchi3.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi3.TabIndex = 12
        Me.Suuchi3.Text = "0"
        Me.Suuchi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "項目3："
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Meisyou4
        '
        Me.Meisyou4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Meisyou4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Meisyou4.Location = New System.Drawing.Point(80, 136)
        Me.Meisyou4.Name = "Meisyou4"
        Me.Meisyou4.Size = New System.Drawing.Size(168, 23)
        Me.Meisyou4.TabIndex = 3
        Me.Meisyou4.Text = "名称4"
        '
        'Per4
        '
        Me.Per4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per4.Location = New System.Drawing.Point(400, 136)
        Me.Per4.Name = "Per4"
        Me.Per4.Size = New System.Drawing.Size(88, 23)
        Me.Per4.TabIndex = 14
        Me.Per4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suuchi4
        '
        Me.Suuchi4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Suuchi4.Location = New System.Drawing.Point(272, 136)
        Me.Suuchi4.Name = "Suuchi4"
        Me.Suuchi4.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi4.TabIndex = 13
        Me.Suuchi4.Text = "0"
        Me.Suuchi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 24)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "項目4："
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Meisyou5
        '
        Me.Meisyou5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Meisyou5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Meisyou5.Location = New System.Drawing.Point(80, 168)
        Me.Meisyou5.Name = "Meisyou5"
        Me.Meisyou5.Size = New System.Drawing.Size(168, 23)
        Me.Meisyou5.TabIndex = 4
        Me.Meisyou5.Text = "名称5"
        '
        'Per5
        '
        Me.Per5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per5.Location = New System.Drawing.Point(400, 168)
        Me.Per5.Name = "Per5"
        Me.Per5.Size = New System.Drawing.Size(88, 23)
        Me.Per5.TabIndex = 18
        Me.Per5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suuchi5
        '
        Me.Suuchi5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Suuchi5.Location = New System.Drawing.Point(272, 168)
        Me.Suuchi5.Name = "Suuchi5"
        Me.Suuchi5.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi5.TabIndex = 14
        Me.Suuchi5.Text = "0"
        Me.Suuchi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 24)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "項目5："
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Meisyou6
        '
        Me.Meisyou6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Meisyou6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Meisyou6.Location = New System.Drawing.Point(80, 200)
        Me.Meisyou6.Name = "Meisyou6"
        Me.Meisyou6.Size = New System.Drawing.Size(168, 23)
        Me.Meisyou6.TabIndex = 5
        Me.Meisyou6.Text = "名称6"
        '
        'Per6
        '
        Me.Per6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per6.Location = New System.Drawing.Point(400, 200)
        Me.Per6.Name = "Per6"
        Me.Per6.Size = New System.Drawing.Size(88, 23)
        Me.Per6.TabIndex = 22
        Me.Per6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suuchi6
        '
        Me.Suuchi6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Suuchi6.Location = New System.Drawing.Point(272, 200)
        Me.Suuchi6.Name = "Suuchi6"
        Me.Suuchi6.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi6.TabIndex = 15
        Me.Suuchi6.Text = "0"
        Me.Suuchi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 24)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "項目6："
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Meisyou7
        '
        Me.Meisyou7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Meisyou7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Meisyou7.Location = New System.Drawing.Point(80, 232)
        Me.Meisyou7.Name = "Meisyou7"
        Me.Meisyou7.Size = New System.Drawing.Size(168, 23)
        Me.Meisyou7.TabIndex = 6
        Me.Meisyou7.Text = "名称7"
        '
        'Per7
        '
        Me.Per7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per7.Location = New System.Drawing.Point(400, 232)
        Me.Per7.Name = "Per7"
        Me.Per7.Size = New System.Drawing.Size(88, 23)
        Me.Per7.TabIndex = 26
        Me.Per7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suuchi7
        '
        Me.Suuchi7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Suuchi7.Location = New System.Drawing.Point(272, 232)
        Me.Suuchi7.Name = "Suuchi7"
        Me.Suuchi7.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi7.TabIndex = 16
        Me.Suuchi7.Text = "0"
        Me.Suuchi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 232)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 24)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "項目7："
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Meisyou8
        '
        Me.Meisyou8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Meisyou8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Meisyou8.Location = New System.Drawing.Point(80, 264)
        Me.Meisyou8.Name = "Meisyou8"
        Me.Meisyou8.Size = New System.Drawing.Size(168, 23)
        Me.Meisyou8.TabIndex = 7
        Me.Meisyou8.Text = "名称8"
        '
        'Per8
        '
        Me.Per8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per8.Location = New System.Drawing.Point(400, 264)
        Me.Per8.Name = "Per8"
        Me.Per8.Size = New System.Drawing.Size(88, 23)
        Me.Per8.TabIndex = 30
        Me.Per8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suuchi8
        '
        Me.Suuchi8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Suuchi8.Location = New System.Drawing.Point(272, 264)
        Me.Suuchi8.Name = "Suuchi8"
        Me.Suuchi8.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi8.TabIndex = 17
        Me.Suuchi8.Text = "0"
        Me.Suuchi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(16, 264)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 24)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "項目8："
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Meisyou9
        '
        Me.Meisyou9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Meisyou9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Meisyou9.Location = New System.Drawing.Point(80, 296)
        Me.Meisyou9.Name = "Meisyou9"
        Me.Meisyou9.Size = New System.Drawing.Size(168, 23)
        Me.Meisyou9.TabIndex = 8
        Me.Meisyou9.Text = "名称9"
        '
        'Per9
        '
        Me.Per9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per9.Location = New System.Drawing.Point(400, 296)
        Me.Per9.Name = "Per9"
        Me.Per9.Size = New System.Drawing.Size(88, 23)
        Me.Per9.TabIndex = 34
        Me.Per9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suuchi9
        '
        Me.Suuchi9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Suuchi9.Location = New System.Drawing.Point(272, 296)
        Me.Suuchi9.Name = "Suuchi9"
        Me.Suuchi9.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi9.TabIndex = 18
        Me.Suuchi9.Text = "0"
        Me.Suuchi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 296)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 24)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "項目9："
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Meisyou10
        '
        Me.Meisyou10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Meisyou10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Meisyou10.Location = New System.Drawing.Point(80, 328)
        Me.Meisyou10.Name = "Meisyou10"
        Me.Meisyou10.Size = New System.Drawing.Size(168, 23)
        Me.Meisyou10.TabIndex = 9
        Me.Meisyou10.Text = "名称10"
        '
        'Per10
        '
        Me.Per10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per10.Location = New System.Drawing.Point(400, 328)
        Me.Per10.Name = "Per10"
        Me.Per10.Size = New System.Drawing.Size(88, 23)
        Me.Per10.TabIndex = 38
        Me.Per10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Suuchi10
        '
        Me.Suuchi10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Suuchi10.Location = New System.Drawing.Point(272, 328)
        Me.Suuchi10.Name = "Suuchi10"
        Me.Suuchi10.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi10.TabIndex = 19
        Me.Suuchi10.Text = "0"
        Me.Suuchi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 328)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 24)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "項目10："
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(416, 400)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 24)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "終了(&X)"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(72, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 368)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "名称"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox1.Location = New System.Drawing.Point(8, 336)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(168, 23)
        Me.TextBox1.TabIndex = 48
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "（全ての項目の合計数）"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Suuchi11)
        Me.GroupBox2.Location = New System.Drawing.Point(264, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(120, 368)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "数値"
        '
        'Suuchi11
        '
        Me.Suuchi11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Suuchi11.Location = New System.Drawing.Point(8, 336)
        Me.Suuchi11.Name = "Suuchi11"
        Me.Suuchi11.ReadOnly = True
        Me.Suuchi11.Size = New System.Drawing.Size(104, 23)
        Me.Suuchi11.TabIndex = 46
        Me.Suuchi11.TabStop = False
        Me.Suuchi11.Text = "0"
        Me.Suuchi11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Per11)
        Me.GroupBox3.Location = New System.Drawing.Point(392, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(104, 368)
        Me.GroupBox3.TabIndex = 44
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "パーセント％"
        '
        'Per11
        '
        Me.Per11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Per11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Per11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Per11.Location = New System.Drawing.Point(8, 336)
        Me.Per11.Name = "Per11"
        Me.Per11.Size = New System.Drawing.Size(88, 23)
        Me.Per11.TabIndex = 46
        Me.Per11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox21
        '
        Me.TextBox21.AutoSize = False
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(0, 0)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox21.Size = New System.Drawing.Size(544, 14)
        Me.TextBox21.TabIndex = 45
        Me.TextBox21.TabStop = False
        Me.TextBox21.Text = "　格項目に対する名称と数値を入力してください。　パーセントの数値が自動計算され" & _
            "ます。"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 360)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 24)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "合計数："
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightCyan
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(328, 400)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 24)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "クリア(&C)"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(120, 400)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(56, 24)
        Me.RadioButton1.TabIndex = 20
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "しない"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(176, 400)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(80, 24)
        Me.RadioButton2.TabIndex = 21
        Me.RadioButton2.Text = "第１位まで"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(248, 400)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(80, 24)
        Me.RadioButton3.TabIndex = 22
        Me.RadioButton3.Text = "第２位まで"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 400)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 23)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "小数点以下の表示："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(514, 432)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Meisyou10)
        Me.Controls.Add(Me.Per10)
        Me.Controls.Add(Me.Suuchi10)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Meisyou9)
        Me.Controls.Add(Me.Per9)
        Me.Controls.Add(Me.Suuchi9)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Meisyou8)
        Me.Controls.Add(Me.Per8)
        Me.Controls.Add(Me.Suuchi8)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Meisyou7)
        Me.Controls.Add(Me.Per7)
        Me.Controls.Add(Me.Suuchi7)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Meisyou6)
        Me.Controls.Add(Me.Per6)
        Me.Controls.Add(Me.Suuchi6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Meisyou5)
        Me.Controls.Add(Me.Per5)
        Me.Controls.Add(Me.Suuchi5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Meisyou4)
        Me.Controls.Add(Me.Per4)
        Me.Controls.Add(Me.Suuchi4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Meisyou3)
        Me.Controls.Add(Me.Per3)
        Me.Controls.Add(Me.Suuchi3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Meisyou2)
        Me.Controls.Add(Me.Per2)
        Me.Controls.Add(Me.Suuchi2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Meisyou1)
        Me.Controls.Add(Me.Per1)
        Me.Controls.Add(Me.Suuchi1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(520, 464)
        Me.MinimumSize = New System.Drawing.Size(520, 464)
        Me.Name = "Form1"
        Me.Text = "PercentCalc"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
