<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.i2 = New System.Windows.Forms.PictureBox
        Me.i3 = New System.Windows.Forms.PictureBox
        Me.i4 = New System.Windows.Forms.PictureBox
        Me.i5 = New System.Windows.Forms.PictureBox
        Me.i6 = New System.Windows.Forms.PictureBox
        Me.i7 = New System.Windows.Forms.PictureBox
        Me.i8 = New System.Windows.Forms.PictureBox
        Me.i9 = New System.Windows.Forms.PictureBox
        Me.i10 = New System.Windows.Forms.PictureBox
        Me.i11 = New System.Windows.Forms.PictureBox
        Me.i12 = New System.Windows.Forms.PictureBox
        Me.i1 = New System.Windows.Forms.PictureBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.search = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Button13 = New System.Windows.Forms.Button
        Me.x12 = New System.Windows.Forms.PictureBox
        Me.x11 = New System.Windows.Forms.PictureBox
        Me.x10 = New System.Windows.Forms.PictureBox
        Me.x9 = New System.Windows.Forms.PictureBox
        Me.x8 = New System.Windows.Forms.PictureBox
        Me.x7 = New System.Windows.Forms.PictureBox
        Me.x6 = New System.Windows.Forms.PictureBox
        Me.x5 = New System.Windows.Forms.PictureBox
        Me.x4 = New System.Windows.Forms.PictureBox
        Me.x3 = New System.Windows.Forms.PictureBox
        Me.x2 = New System.Windows.Forms.PictureBox
        Me.x1 = New System.Windows.Forms.PictureBox
        Me.t6 = New System.Windows.Forms.PictureBox
        Me.t12 = New System.Windows.Forms.PictureBox
        Me.t11 = New System.Windows.Forms.PictureBox
        Me.t10 = New System.Windows.Forms.PictureBox
        Me.t9 = New System.Windows.Forms.PictureBox
        Me.t8 = New System.Windows.Forms.PictureBox
        Me.t7 = New System.Windows.Forms.PictureBox
        Me.t5 = New System.Windows.Forms.PictureBox
        Me.t4 = New System.Windows.Forms.PictureBox
        Me.t3 = New System.Windows.Forms.PictureBox
        Me.t2 = New System.Windows.Forms.PictureBox
        Me.t1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.p7 = New System.Windows.Forms.PictureBox
        Me.p6 = New System.Windows.Forms.PictureBox
        Me.p5 = New System.Windows.Forms.PictureBox
        Me.p4 = New System.Windows.Forms.PictureBox
        Me.p10 = New System.Windows.Forms.PictureBox
        Me.p12 = New System.Windows.Forms.PictureBox
        Me.p11 = New System.Windows.Forms.PictureBox
        Me.p9 = New System.Windows.Forms.PictureBox
        Me.p8 = New System.Windows.Forms.PictureBox
        Me.p3 = New System.Windows.Forms.PictureBox
        Me.p2 = New System.Windows.Forms.PictureBox
        Me.p1 = New System.Windows.Forms.PictureBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.i2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.i1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.x12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(638, 687)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackgroundImage = My.Resources.Resources.dye_sa_0158
        Me.TabPage2.Controls.Add(Me.i2)
        Me.TabPage2.Controls.Add(Me.i3)
        Me.TabPage2.Controls.Add(Me.i4)
        Me.TabPage2.Controls.Add(Me.i5)
        Me.TabPage2.Controls.Add(Me.i6)
        Me.TabPage2.Controls.Add(Me.i7)
        Me.TabPage2.Controls.Add(Me.i8)
        Me.TabPage2.Controls.Add(Me.i9)
        Me.TabPage2.Controls.Add(Me.i10)
        Me.TabPage2.Controls.Add(Me.i11)
        Me.TabPage2.Controls.Add(Me.i12)
        Me.TabPage2.Controls.Add(Me.i1)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.search)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabPage2.Size = New System.Drawing.Size(630, 662)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "星座由來"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'i2
        '
        Me.i2.Image = My.Resources.Resources.i02
        Me.i2.Location = New System.Drawing.Point(368, 84)
        Me.i2.Name = "i2"
        Me.i2.Size = New System.Drawing.Size(70, 70)
        Me.i2.TabIndex = 17
        Me.i2.TabStop = False
        Me.i2.Visible = False
        '
        'i3
        '
        Me.i3.Image = My.Resources.Resources.i03
        Me.i3.Location = New System.Drawing.Point(370, 84)
        Me.i3.Name = "i3"
        Me.i3.Size = New System.Drawing.Size(70, 70)
        Me.i3.TabIndex = 16
        Me.i3.TabStop = False
        Me.i3.Visible = False
        '
        'i4
        '
        Me.i4.Image = My.Resources.Resources.i04
        Me.i4.Location = New System.Drawing.Point(368, 84)
        Me.i4.Name = "i4"
        Me.i4.Size = New System.Drawing.Size(70, 70)
        Me.i4.TabIndex = 15
        Me.i4.TabStop = False
        Me.i4.Visible = False
        '
        'i5
        '
        Me.i5.Image = My.Resources.Resources.i05
        Me.i5.Location = New System.Drawing.Point(370, 84)
        Me.i5.Name = "i5"
        Me.i5.Size = New System.Drawing.Size(70, 70)
        Me.i5.TabIndex = 14
        Me.i5.TabStop = False
        Me.i5.Visible = False
        '
        'i6
        '
        Me.i6.Image = My.Resources.Resources.i06
        Me.i6.Location = New System.Drawing.Point(368, 84)
        Me.i6.Name = "i6"
        Me.i6.Size = New System.Drawing.Size(70, 70)
        Me.i6.TabIndex = 13
        Me.i6.TabStop = False
        Me.i6.Visible = False
        '
        'i7
        '
        Me.i7.Image = My.Resources.Resources.i07
        Me.i7.Location = New System.Drawing.Point(368, 84)
        Me.i7.Name = "i7"
        Me.i7.Size = New System.Drawing.Size(70, 70)
        Me.i7.TabIndex = 12
        Me.i7.TabStop = False
        Me.i7.Visible = False
        '
        'i8
        '
        Me.i8.Image = My.Resources.Resources.i08
        Me.i8.Location = New System.Drawing.Point(368, 84)
        Me.i8.Name = "i8"
        Me.i8.Size = New System.Drawing.Size(70, 70)
        Me.i8.TabIndex = 11
        Me.i8.TabStop = False
        Me.i8.Visible = False
        '
        'i9
        '
        Me.i9.Image = My.Resources.Resources.i09
        Me.i9.Location = New System.Drawing.Point(368, 84)
        Me.i9.Name = "i9"
        Me.i9.Size = New System.Drawing.Size(70, 70)
        Me.i9.TabIndex = 10
        Me.i9.TabStop = False
        Me.i9.Visible = False
        '
        'i10
        '
        Me.i10.Image = My.Resources.Resources.i10
        Me.i10.Location = New System.Drawing.Point(368, 84)
        Me.i10.Name = "i10"
        Me.i10.Size = New System.Drawing.Size(70, 70)
        Me.i10.TabIndex = 9
        Me.i10.TabStop = False
        Me.i10.Visible = False
        '
        'i11
        '
        Me.i11.Image = My.Resources.Resources.i11
        Me.i11.Location = New System.Drawing.Point(368, 84)
        Me.i11.Name = "i11"
        Me.i11.Size = New System.Drawing.Size(70, 70)
        Me.i11.TabIndex = 8
        Me.i11.TabStop = False
        Me.i11.Visible = False
        '
        'i12
        '
        Me.i12.Image = My.Resources.Resources.i12
        Me.i12.Location = New System.Drawing.Point(368, 84)
        Me.i12.Name = "i12"
        Me.i12.Size = New System.Drawing.Size(70, 70)
        Me.i12.TabIndex = 7
        Me.i12.TabStop = False
        Me.i12.Visible = False
        '
        'i1
        '
        Me.i1.Image = My.Resources.Resources.i01
        Me.i1.Location = New System.Drawing.Point(370, 84)
        Me.i1.Name = "i1"
        Me.i1.Size = New System.Drawing.Size(70, 70)
        Me.i1.TabIndex = 6
        Me.i1.TabStop = False
        Me.i1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("新細明體", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(87, 97)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(165, 34)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Text = "人馬座 / 射手座"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(41, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = ":例"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("新細明體", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(22, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(389, 68)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "!~輸入你的星座吧~"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.Location = New System.Drawing.Point(6, 273)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(615, 316)
        Me.Label1.TabIndex = 2
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(70, 192)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(254, 67)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'search
        '
        Me.search.Font = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.search.Location = New System.Drawing.Point(392, 180)
        Me.search.Name = "search"
        Me.search.Size = New System.Drawing.Size(88, 79)
        Me.search.TabIndex = 0
        Me.search.Text = "search"
        Me.search.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = My.Resources.Resources.dye_sa_0158
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.x12)
        Me.TabPage4.Controls.Add(Me.x11)
        Me.TabPage4.Controls.Add(Me.x10)
        Me.TabPage4.Controls.Add(Me.x9)
        Me.TabPage4.Controls.Add(Me.x8)
        Me.TabPage4.Controls.Add(Me.x7)
        Me.TabPage4.Controls.Add(Me.x6)
        Me.TabPage4.Controls.Add(Me.x5)
        Me.TabPage4.Controls.Add(Me.x4)
        Me.TabPage4.Controls.Add(Me.x3)
        Me.TabPage4.Controls.Add(Me.x2)
        Me.TabPage4.Controls.Add(Me.x1)
        Me.TabPage4.Controls.Add(Me.t6)
        Me.TabPage4.Controls.Add(Me.t12)
        Me.TabPage4.Controls.Add(Me.t11)
        Me.TabPage4.Controls.Add(Me.t10)
        Me.TabPage4.Controls.Add(Me.t9)
        Me.TabPage4.Controls.Add(Me.t8)
        Me.TabPage4.Controls.Add(Me.t7)
        Me.TabPage4.Controls.Add(Me.t5)
        Me.TabPage4.Controls.Add(Me.t4)
        Me.TabPage4.Controls.Add(Me.t3)
        Me.TabPage4.Controls.Add(Me.t2)
        Me.TabPage4.Controls.Add(Me.t1)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.ComboBox12)
        Me.TabPage4.Controls.Add(Me.ComboBox11)
        Me.TabPage4.Controls.Add(Me.ComboBox10)
        Me.TabPage4.Controls.Add(Me.ComboBox9)
        Me.TabPage4.Controls.Add(Me.ComboBox8)
        Me.TabPage4.Controls.Add(Me.ComboBox7)
        Me.TabPage4.Controls.Add(Me.ComboBox6)
        Me.TabPage4.Controls.Add(Me.ComboBox5)
        Me.TabPage4.Controls.Add(Me.ComboBox4)
        Me.TabPage4.Controls.Add(Me.ComboBox3)
        Me.TabPage4.Controls.Add(Me.ComboBox2)
        Me.TabPage4.Controls.Add(Me.ComboBox1)
        Me.TabPage4.Controls.Add(Me.p7)
        Me.TabPage4.Controls.Add(Me.p6)
        Me.TabPage4.Controls.Add(Me.p5)
        Me.TabPage4.Controls.Add(Me.p4)
        Me.TabPage4.Controls.Add(Me.p10)
        Me.TabPage4.Controls.Add(Me.p12)
        Me.TabPage4.Controls.Add(Me.p11)
        Me.TabPage4.Controls.Add(Me.p9)
        Me.TabPage4.Controls.Add(Me.p8)
        Me.TabPage4.Controls.Add(Me.p3)
        Me.TabPage4.Controls.Add(Me.p2)
        Me.TabPage4.Controls.Add(Me.p1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(630, 662)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "小遊戲"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(533, 10)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(81, 22)
        Me.Button13.TabIndex = 60
        Me.Button13.Text = "重新遊戲"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'x12
        '
        Me.x12.Image = My.Resources.Resources.X
        Me.x12.Location = New System.Drawing.Point(518, 561)
        Me.x12.Name = "x12"
        Me.x12.Size = New System.Drawing.Size(97, 83)
        Me.x12.TabIndex = 59
        Me.x12.TabStop = False
        Me.x12.Visible = False
        '
        'x11
        '
        Me.x11.Image = My.Resources.Resources.X
        Me.x11.Location = New System.Drawing.Point(518, 467)
        Me.x11.Name = "x11"
        Me.x11.Size = New System.Drawing.Size(97, 83)
        Me.x11.TabIndex = 58
        Me.x11.TabStop = False
        Me.x11.Visible = False
        '
        'x10
        '
        Me.x10.Image = My.Resources.Resources.X
        Me.x10.Location = New System.Drawing.Point(518, 370)
        Me.x10.Name = "x10"
        Me.x10.Size = New System.Drawing.Size(97, 83)
        Me.x10.TabIndex = 57
        Me.x10.TabStop = False
        Me.x10.Visible = False
        '
        'x9
        '
        Me.x9.Image = My.Resources.Resources.X
        Me.x9.Location = New System.Drawing.Point(518, 270)
        Me.x9.Name = "x9"
        Me.x9.Size = New System.Drawing.Size(97, 83)
        Me.x9.TabIndex = 56
        Me.x9.TabStop = False
        Me.x9.Visible = False
        '
        'x8
        '
        Me.x8.Image = My.Resources.Resources.X
        Me.x8.Location = New System.Drawing.Point(518, 151)
        Me.x8.Name = "x8"
        Me.x8.Size = New System.Drawing.Size(97, 83)
        Me.x8.TabIndex = 55
        Me.x8.TabStop = False
        Me.x8.Visible = False
        '
        'x7
        '
        Me.x7.Image = My.Resources.Resources.X
        Me.x7.Location = New System.Drawing.Point(518, 49)
        Me.x7.Name = "x7"
        Me.x7.Size = New System.Drawing.Size(97, 83)
        Me.x7.TabIndex = 54
        Me.x7.TabStop = False
        Me.x7.Visible = False
        '
        'x6
        '
        Me.x6.Image = My.Resources.Resources.X
        Me.x6.Location = New System.Drawing.Point(187, 566)
        Me.x6.Name = "x6"
        Me.x6.Size = New System.Drawing.Size(97, 83)
        Me.x6.TabIndex = 53
        Me.x6.TabStop = False
        Me.x6.Visible = False
        '
        'x5
        '
        Me.x5.Image = My.Resources.Resources.X
        Me.x5.Location = New System.Drawing.Point(187, 467)
        Me.x5.Name = "x5"
        Me.x5.Size = New System.Drawing.Size(97, 83)
        Me.x5.TabIndex = 52
        Me.x5.TabStop = False
        Me.x5.Visible = False
        '
        'x4
        '
        Me.x4.Image = My.Resources.Resources.X
        Me.x4.Location = New System.Drawing.Point(187, 370)
        Me.x4.Name = "x4"
        Me.x4.Size = New System.Drawing.Size(97, 83)
        Me.x4.TabIndex = 51
        Me.x4.TabStop = False
        Me.x4.Visible = False
        '
        'x3
        '
        Me.x3.Image = My.Resources.Resources.X
        Me.x3.Location = New System.Drawing.Point(187, 261)
        Me.x3.Name = "x3"
        Me.x3.Size = New System.Drawing.Size(97, 83)
        Me.x3.TabIndex = 50
        Me.x3.TabStop = False
        Me.x3.Visible = False
        '
        'x2
        '
        Me.x2.Image = My.Resources.Resources.X
        Me.x2.Location = New System.Drawing.Point(187, 151)
        Me.x2.Name = "x2"
        Me.x2.Size = New System.Drawing.Size(97, 83)
        Me.x2.TabIndex = 49
        Me.x2.TabStop = False
        Me.x2.Visible = False
        '
        'x1
        '
        Me.x1.Image = My.Resources.Resources.X
        Me.x1.Location = New System.Drawing.Point(187, 54)
        Me.x1.Name = "x1"
        Me.x1.Size = New System.Drawing.Size(97, 83)
        Me.x1.TabIndex = 48
        Me.x1.TabStop = False
        Me.x1.Visible = False
        '
        't6
        '
        Me.t6.Image = My.Resources.Resources.tick
        Me.t6.Location = New System.Drawing.Point(187, 566)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(97, 83)
        Me.t6.TabIndex = 47
        Me.t6.TabStop = False
        Me.t6.Visible = False
        '
        't12
        '
        Me.t12.Image = My.Resources.Resources.tick
        Me.t12.Location = New System.Drawing.Point(518, 561)
        Me.t12.Name = "t12"
        Me.t12.Size = New System.Drawing.Size(97, 83)
        Me.t12.TabIndex = 46
        Me.t12.TabStop = False
        Me.t12.Visible = False
        '
        't11
        '
        Me.t11.Image = My.Resources.Resources.tick
        Me.t11.Location = New System.Drawing.Point(518, 467)
        Me.t11.Name = "t11"
        Me.t11.Size = New System.Drawing.Size(97, 83)
        Me.t11.TabIndex = 45
        Me.t11.TabStop = False
        Me.t11.Visible = False
        '
        't10
        '
        Me.t10.Image = My.Resources.Resources.tick
        Me.t10.Location = New System.Drawing.Point(518, 370)
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(97, 83)
        Me.t10.TabIndex = 44
        Me.t10.TabStop = False
        Me.t10.Visible = False
        '
        't9
        '
        Me.t9.Image = My.Resources.Resources.tick
        Me.t9.Location = New System.Drawing.Point(518, 270)
        Me.t9.Name = "t9"
        Me.t9.Size = New System.Drawing.Size(97, 83)
        Me.t9.TabIndex = 43
        Me.t9.TabStop = False
        Me.t9.Visible = False
        '
        't8
        '
        Me.t8.Image = My.Resources.Resources.tick
        Me.t8.Location = New System.Drawing.Point(518, 151)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(97, 83)
        Me.t8.TabIndex = 42
        Me.t8.TabStop = False
        Me.t8.Visible = False
        '
        't7
        '
        Me.t7.Image = My.Resources.Resources.tick
        Me.t7.Location = New System.Drawing.Point(518, 49)
        Me.t7.Name = "t7"
        Me.t7.Size = New System.Drawing.Size(97, 83)
        Me.t7.TabIndex = 41
        Me.t7.TabStop = False
        Me.t7.Visible = False
        '
        't5
        '
        Me.t5.Image = My.Resources.Resources.tick
        Me.t5.Location = New System.Drawing.Point(187, 467)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(97, 83)
        Me.t5.TabIndex = 40
        Me.t5.TabStop = False
        Me.t5.Visible = False
        '
        't4
        '
        Me.t4.Image = My.Resources.Resources.tick
        Me.t4.Location = New System.Drawing.Point(187, 370)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(97, 83)
        Me.t4.TabIndex = 39
        Me.t4.TabStop = False
        Me.t4.Visible = False
        '
        't3
        '
        Me.t3.Image = My.Resources.Resources.tick
        Me.t3.Location = New System.Drawing.Point(187, 261)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(97, 83)
        Me.t3.TabIndex = 38
        Me.t3.TabStop = False
        Me.t3.Visible = False
        '
        't2
        '
        Me.t2.Image = My.Resources.Resources.tick
        Me.t2.Location = New System.Drawing.Point(187, 151)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(97, 83)
        Me.t2.TabIndex = 37
        Me.t2.TabStop = False
        Me.t2.Visible = False
        '
        't1
        '
        Me.t1.Image = My.Resources.Resources.tick
        Me.t1.Location = New System.Drawing.Point(187, 54)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(97, 83)
        Me.t1.TabIndex = 35
        Me.t1.TabStop = False
        Me.t1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("新細明體", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(74, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(452, 27)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "選擇正確的星座名稱與圖片進行配對!"
        '
        'ComboBox12
        '
        Me.ComboBox12.DisplayMember = "1"
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox12.Location = New System.Drawing.Point(431, 566)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox12.TabIndex = 33
        Me.ComboBox12.Text = "選擇"
        '
        'ComboBox11
        '
        Me.ComboBox11.DisplayMember = "1"
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox11.Location = New System.Drawing.Point(431, 472)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox11.TabIndex = 32
        Me.ComboBox11.Text = "選擇"
        '
        'ComboBox10
        '
        Me.ComboBox10.DisplayMember = "1"
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox10.Location = New System.Drawing.Point(428, 361)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox10.TabIndex = 31
        Me.ComboBox10.Text = "選擇"
        '
        'ComboBox9
        '
        Me.ComboBox9.DisplayMember = "1"
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox9.Location = New System.Drawing.Point(428, 261)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox9.TabIndex = 30
        Me.ComboBox9.Text = "選擇"
        '
        'ComboBox8
        '
        Me.ComboBox8.DisplayMember = "1"
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox8.Location = New System.Drawing.Point(428, 151)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox8.TabIndex = 29
        Me.ComboBox8.Text = "選擇"
        '
        'ComboBox7
        '
        Me.ComboBox7.DisplayMember = "1"
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox7.Location = New System.Drawing.Point(431, 54)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox7.TabIndex = 28
        Me.ComboBox7.Text = "選擇"
        '
        'ComboBox6
        '
        Me.ComboBox6.DisplayMember = "1"
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox6.Location = New System.Drawing.Point(108, 566)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox6.TabIndex = 27
        Me.ComboBox6.Text = "選擇"
        '
        'ComboBox5
        '
        Me.ComboBox5.DisplayMember = "1"
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox5.Location = New System.Drawing.Point(108, 472)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox5.TabIndex = 26
        Me.ComboBox5.Text = "選擇"
        '
        'ComboBox4
        '
        Me.ComboBox4.DisplayMember = "1"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox4.Location = New System.Drawing.Point(108, 370)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox4.TabIndex = 25
        Me.ComboBox4.Text = "選擇"
        '
        'ComboBox3
        '
        Me.ComboBox3.DisplayMember = "1"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox3.Location = New System.Drawing.Point(108, 261)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox3.TabIndex = 24
        Me.ComboBox3.Text = "選擇"
        '
        'ComboBox2
        '
        Me.ComboBox2.DisplayMember = "1"
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox2.Location = New System.Drawing.Point(108, 151)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox2.TabIndex = 23
        Me.ComboBox2.Text = "選擇"
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "1"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"白羊座", "金牛座", "雙子座", "巨蟹座", "獅子座", "處女座", "天秤座", "天蠍座", "射手座", "摩羯座", "水瓶座", "雙魚座"})
        Me.ComboBox1.Location = New System.Drawing.Point(108, 54)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(73, 20)
        Me.ComboBox1.TabIndex = 22
        Me.ComboBox1.Text = "選擇"
        '
        'p7
        '
        Me.p7.Image = My.Resources.Resources._10
        Me.p7.Location = New System.Drawing.Point(337, 54)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(76, 78)
        Me.p7.TabIndex = 21
        Me.p7.TabStop = False
        '
        'p6
        '
        Me.p6.Image = My.Resources.Resources._11
        Me.p6.Location = New System.Drawing.Point(17, 566)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(76, 78)
        Me.p6.TabIndex = 20
        Me.p6.TabStop = False
        '
        'p5
        '
        Me.p5.Image = My.Resources.Resources._7
        Me.p5.Location = New System.Drawing.Point(17, 472)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(76, 78)
        Me.p5.TabIndex = 19
        Me.p5.TabStop = False
        '
        'p4
        '
        Me.p4.Image = My.Resources.Resources._4
        Me.p4.Location = New System.Drawing.Point(17, 370)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(76, 78)
        Me.p4.TabIndex = 18
        Me.p4.TabStop = False
        '
        'p10
        '
        Me.p10.Image = My.Resources.Resources._5
        Me.p10.Location = New System.Drawing.Point(337, 361)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(76, 78)
        Me.p10.TabIndex = 17
        Me.p10.TabStop = False
        '
        'p12
        '
        Me.p12.Image = My.Resources.Resources._8
        Me.p12.Location = New System.Drawing.Point(337, 566)
        Me.p12.Name = "p12"
        Me.p12.Size = New System.Drawing.Size(76, 78)
        Me.p12.TabIndex = 16
        Me.p12.TabStop = False
        '
        'p11
        '
        Me.p11.Image = My.Resources.Resources._3
        Me.p11.Location = New System.Drawing.Point(337, 472)
        Me.p11.Name = "p11"
        Me.p11.Size = New System.Drawing.Size(76, 78)
        Me.p11.TabIndex = 15
        Me.p11.TabStop = False
        '
        'p9
        '
        Me.p9.Image = My.Resources.Resources._2
        Me.p9.Location = New System.Drawing.Point(337, 261)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(76, 78)
        Me.p9.TabIndex = 14
        Me.p9.TabStop = False
        '
        'p8
        '
        Me.p8.Image = My.Resources.Resources._6
        Me.p8.Location = New System.Drawing.Point(337, 151)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(76, 78)
        Me.p8.TabIndex = 13
        Me.p8.TabStop = False
        '
        'p3
        '
        Me.p3.Image = My.Resources.Resources._9
        Me.p3.Location = New System.Drawing.Point(17, 261)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(76, 78)
        Me.p3.TabIndex = 12
        Me.p3.TabStop = False
        '
        'p2
        '
        Me.p2.Image = My.Resources.Resources._12
        Me.p2.Location = New System.Drawing.Point(17, 151)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(76, 78)
        Me.p2.TabIndex = 1
        Me.p2.TabStop = False
        '
        'p1
        '
        Me.p1.Image = My.Resources.Resources._1
        Me.p1.Location = New System.Drawing.Point(17, 54)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(76, 75)
        Me.p1.TabIndex = 0
        Me.p1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.dye_sa_0158
        Me.ClientSize = New System.Drawing.Size(662, 746)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "十二星座小知識"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.i2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.i1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.x12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents p7 As System.Windows.Forms.PictureBox
    Friend WithEvents p6 As System.Windows.Forms.PictureBox
    Friend WithEvents p5 As System.Windows.Forms.PictureBox
    Friend WithEvents p4 As System.Windows.Forms.PictureBox
    Friend WithEvents p10 As System.Windows.Forms.PictureBox
    Friend WithEvents p12 As System.Windows.Forms.PictureBox
    Friend WithEvents p11 As System.Windows.Forms.PictureBox
    Friend WithEvents p9 As System.Windows.Forms.PictureBox
    Friend WithEvents p8 As System.Windows.Forms.PictureBox
    Friend WithEvents p3 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents p2 As System.Windows.Forms.PictureBox
    Friend WithEvents t1 As System.Windows.Forms.PictureBox
    Friend WithEvents t6 As System.Windows.Forms.PictureBox
    Friend WithEvents t12 As System.Windows.Forms.PictureBox
    Friend WithEvents t11 As System.Windows.Forms.PictureBox
    Friend WithEvents t10 As System.Windows.Forms.PictureBox
    Friend WithEvents t9 As System.Windows.Forms.PictureBox
    Friend WithEvents t8 As System.Windows.Forms.PictureBox
    Friend WithEvents t7 As System.Windows.Forms.PictureBox
    Friend WithEvents t5 As System.Windows.Forms.PictureBox
    Friend WithEvents t4 As System.Windows.Forms.PictureBox
    Friend WithEvents t3 As System.Windows.Forms.PictureBox
    Friend WithEvents t2 As System.Windows.Forms.PictureBox
    Friend WithEvents x12 As System.Windows.Forms.PictureBox
    Friend WithEvents x11 As System.Windows.Forms.PictureBox
    Friend WithEvents x10 As System.Windows.Forms.PictureBox
    Friend WithEvents x9 As System.Windows.Forms.PictureBox
    Friend WithEvents x8 As System.Windows.Forms.PictureBox
    Friend WithEvents x7 As System.Windows.Forms.PictureBox
    Friend WithEvents x6 As System.Windows.Forms.PictureBox
    Friend WithEvents x5 As System.Windows.Forms.PictureBox
    Friend WithEvents x4 As System.Windows.Forms.PictureBox
    Friend WithEvents x3 As System.Windows.Forms.PictureBox
    Friend WithEvents x2 As System.Windows.Forms.PictureBox
    Friend WithEvents x1 As System.Windows.Forms.PictureBox
    Friend WithEvents search As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents i2 As System.Windows.Forms.PictureBox
    Friend WithEvents i3 As System.Windows.Forms.PictureBox
    Friend WithEvents i4 As System.Windows.Forms.PictureBox
    Friend WithEvents i5 As System.Windows.Forms.PictureBox
    Friend WithEvents i6 As System.Windows.Forms.PictureBox
    Friend WithEvents i7 As System.Windows.Forms.PictureBox
    Friend WithEvents i8 As System.Windows.Forms.PictureBox
    Friend WithEvents i9 As System.Windows.Forms.PictureBox
    Friend WithEvents i10 As System.Windows.Forms.PictureBox
    Friend WithEvents i11 As System.Windows.Forms.PictureBox
    Friend WithEvents i12 As System.Windows.Forms.PictureBox
    Friend WithEvents i1 As System.Windows.Forms.PictureBox

End Class
