Friend Partial Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Command4 = New System.Windows.Forms.Button()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me._cap_5 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me._HScroll3_5 = New System.Windows.Forms.HScrollBar()
        Me._HScroll2_5 = New System.Windows.Forms.HScrollBar()
        Me._HScroll1_5 = New System.Windows.Forms.HScrollBar()
        Me._VScroll1_5 = New System.Windows.Forms.VScrollBar()
        Me._VScroll2_5 = New System.Windows.Forms.VScrollBar()
        Me._HScroll4_5 = New System.Windows.Forms.HScrollBar()
        Me._Check2_5 = New System.Windows.Forms.CheckBox()
        Me._Check1_5 = New System.Windows.Forms.CheckBox()
        Me._Picture1_5 = New System.Windows.Forms.PictureBox()
        Me._Text1_5 = New System.Windows.Forms.TextBox()
        Me._Text5_5 = New System.Windows.Forms.TextBox()
        Me._Text4_5 = New System.Windows.Forms.TextBox()
        Me._Text2_5 = New System.Windows.Forms.TextBox()
        Me._Label15_5 = New System.Windows.Forms.Label()
        Me._Label16_5 = New System.Windows.Forms.Label()
        Me._Label17_5 = New System.Windows.Forms.Label()
        Me._Label18_5 = New System.Windows.Forms.Label()
        Me._Label14_5 = New System.Windows.Forms.Label()
        Me._Label13_5 = New System.Windows.Forms.Label()
        Me._Label2_5 = New System.Windows.Forms.Label()
        Me._Label19_5 = New System.Windows.Forms.Label()
        Me._Label1_5 = New System.Windows.Forms.Label()
        Me._Label4_5 = New System.Windows.Forms.Label()
        Me._Label5_5 = New System.Windows.Forms.Label()
        Me._Label9_5 = New System.Windows.Forms.Label()
        Me._Label3_5 = New System.Windows.Forms.Label()
        Me._Label6_5 = New System.Windows.Forms.Label()
        Me._Label8_5 = New System.Windows.Forms.Label()
        Me._Label7_5 = New System.Windows.Forms.Label()
        Me._cap_4 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me._HScroll3_4 = New System.Windows.Forms.HScrollBar()
        Me._HScroll2_4 = New System.Windows.Forms.HScrollBar()
        Me._HScroll1_4 = New System.Windows.Forms.HScrollBar()
        Me._VScroll1_4 = New System.Windows.Forms.VScrollBar()
        Me._VScroll2_4 = New System.Windows.Forms.VScrollBar()
        Me._HScroll4_4 = New System.Windows.Forms.HScrollBar()
        Me._Check2_4 = New System.Windows.Forms.CheckBox()
        Me._Check1_4 = New System.Windows.Forms.CheckBox()
        Me._Picture1_4 = New System.Windows.Forms.PictureBox()
        Me._Text1_4 = New System.Windows.Forms.TextBox()
        Me._Text5_4 = New System.Windows.Forms.TextBox()
        Me._Text4_4 = New System.Windows.Forms.TextBox()
        Me._Text2_4 = New System.Windows.Forms.TextBox()
        Me._Label15_4 = New System.Windows.Forms.Label()
        Me._Label16_4 = New System.Windows.Forms.Label()
        Me._Label17_4 = New System.Windows.Forms.Label()
        Me._Label18_4 = New System.Windows.Forms.Label()
        Me._Label14_4 = New System.Windows.Forms.Label()
        Me._Label13_4 = New System.Windows.Forms.Label()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me._Label19_4 = New System.Windows.Forms.Label()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me._Label4_4 = New System.Windows.Forms.Label()
        Me._Label5_4 = New System.Windows.Forms.Label()
        Me._Label9_4 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._Label6_4 = New System.Windows.Forms.Label()
        Me._Label8_4 = New System.Windows.Forms.Label()
        Me._Label7_4 = New System.Windows.Forms.Label()
        Me._cap_3 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me._HScroll3_3 = New System.Windows.Forms.HScrollBar()
        Me._HScroll2_3 = New System.Windows.Forms.HScrollBar()
        Me._HScroll1_3 = New System.Windows.Forms.HScrollBar()
        Me._VScroll1_3 = New System.Windows.Forms.VScrollBar()
        Me._VScroll2_3 = New System.Windows.Forms.VScrollBar()
        Me._HScroll4_3 = New System.Windows.Forms.HScrollBar()
        Me._Check2_3 = New System.Windows.Forms.CheckBox()
        Me._Check1_3 = New System.Windows.Forms.CheckBox()
        Me._Picture1_3 = New System.Windows.Forms.PictureBox()
        Me._Text1_3 = New System.Windows.Forms.TextBox()
        Me._Text5_3 = New System.Windows.Forms.TextBox()
        Me._Text4_3 = New System.Windows.Forms.TextBox()
        Me._Text2_3 = New System.Windows.Forms.TextBox()
        Me._Label15_3 = New System.Windows.Forms.Label()
        Me._Label16_3 = New System.Windows.Forms.Label()
        Me._Label17_3 = New System.Windows.Forms.Label()
        Me._Label18_3 = New System.Windows.Forms.Label()
        Me._Label14_3 = New System.Windows.Forms.Label()
        Me._Label13_3 = New System.Windows.Forms.Label()
        Me._Label2_3 = New System.Windows.Forms.Label()
        Me._Label19_3 = New System.Windows.Forms.Label()
        Me._Label1_3 = New System.Windows.Forms.Label()
        Me._Label4_3 = New System.Windows.Forms.Label()
        Me._Label5_3 = New System.Windows.Forms.Label()
        Me._Label9_3 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._Label6_3 = New System.Windows.Forms.Label()
        Me._Label8_3 = New System.Windows.Forms.Label()
        Me._Label7_3 = New System.Windows.Forms.Label()
        Me._cap_2 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me._HScroll3_2 = New System.Windows.Forms.HScrollBar()
        Me._HScroll2_2 = New System.Windows.Forms.HScrollBar()
        Me._HScroll1_2 = New System.Windows.Forms.HScrollBar()
        Me._VScroll1_2 = New System.Windows.Forms.VScrollBar()
        Me._VScroll2_2 = New System.Windows.Forms.VScrollBar()
        Me._HScroll4_2 = New System.Windows.Forms.HScrollBar()
        Me._Check2_2 = New System.Windows.Forms.CheckBox()
        Me._Check1_2 = New System.Windows.Forms.CheckBox()
        Me._Picture1_2 = New System.Windows.Forms.PictureBox()
        Me._Text1_2 = New System.Windows.Forms.TextBox()
        Me._Text5_2 = New System.Windows.Forms.TextBox()
        Me._Text4_2 = New System.Windows.Forms.TextBox()
        Me._Text2_2 = New System.Windows.Forms.TextBox()
        Me._Label15_2 = New System.Windows.Forms.Label()
        Me._Label16_2 = New System.Windows.Forms.Label()
        Me._Label17_2 = New System.Windows.Forms.Label()
        Me._Label18_2 = New System.Windows.Forms.Label()
        Me._Label14_2 = New System.Windows.Forms.Label()
        Me._Label13_2 = New System.Windows.Forms.Label()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me._Label19_2 = New System.Windows.Forms.Label()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me._Label4_2 = New System.Windows.Forms.Label()
        Me._Label5_2 = New System.Windows.Forms.Label()
        Me._Label9_2 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me._Label6_2 = New System.Windows.Forms.Label()
        Me._Label8_2 = New System.Windows.Forms.Label()
        Me._Label7_2 = New System.Windows.Forms.Label()
        Me._cap_1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me._HScroll3_1 = New System.Windows.Forms.HScrollBar()
        Me._HScroll2_1 = New System.Windows.Forms.HScrollBar()
        Me._HScroll1_1 = New System.Windows.Forms.HScrollBar()
        Me._VScroll1_1 = New System.Windows.Forms.VScrollBar()
        Me._VScroll2_1 = New System.Windows.Forms.VScrollBar()
        Me._HScroll4_1 = New System.Windows.Forms.HScrollBar()
        Me._Check2_1 = New System.Windows.Forms.CheckBox()
        Me._Check1_1 = New System.Windows.Forms.CheckBox()
        Me._Picture1_1 = New System.Windows.Forms.PictureBox()
        Me._Text1_1 = New System.Windows.Forms.TextBox()
        Me._Text5_1 = New System.Windows.Forms.TextBox()
        Me._Text4_1 = New System.Windows.Forms.TextBox()
        Me._Text2_1 = New System.Windows.Forms.TextBox()
        Me._Label15_1 = New System.Windows.Forms.Label()
        Me._Label16_1 = New System.Windows.Forms.Label()
        Me._Label17_1 = New System.Windows.Forms.Label()
        Me._Label18_1 = New System.Windows.Forms.Label()
        Me._Label14_1 = New System.Windows.Forms.Label()
        Me._Label13_1 = New System.Windows.Forms.Label()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label19_1 = New System.Windows.Forms.Label()
        Me._Label8_1 = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me._Label4_1 = New System.Windows.Forms.Label()
        Me._Label5_1 = New System.Windows.Forms.Label()
        Me._Label9_1 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me._Label6_1 = New System.Windows.Forms.Label()
        Me._Label7_1 = New System.Windows.Forms.Label()
        Me._cap_0 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me._Check2_0 = New System.Windows.Forms.CheckBox()
        Me._HScroll4_0 = New System.Windows.Forms.HScrollBar()
        Me._VScroll2_0 = New System.Windows.Forms.VScrollBar()
        Me._Check1_0 = New System.Windows.Forms.CheckBox()
        Me._HScroll3_0 = New System.Windows.Forms.HScrollBar()
        Me._HScroll2_0 = New System.Windows.Forms.HScrollBar()
        Me._HScroll1_0 = New System.Windows.Forms.HScrollBar()
        Me._VScroll1_0 = New System.Windows.Forms.VScrollBar()
        Me._Picture1_0 = New System.Windows.Forms.PictureBox()
        Me._Text2_0 = New System.Windows.Forms.TextBox()
        Me._Text4_0 = New System.Windows.Forms.TextBox()
        Me._Text5_0 = New System.Windows.Forms.TextBox()
        Me._Text1_0 = New System.Windows.Forms.TextBox()
        Me._Label19_0 = New System.Windows.Forms.Label()
        Me._Label18_0 = New System.Windows.Forms.Label()
        Me._Label17_0 = New System.Windows.Forms.Label()
        Me._Label16_0 = New System.Windows.Forms.Label()
        Me._Label15_0 = New System.Windows.Forms.Label()
        Me._Label14_0 = New System.Windows.Forms.Label()
        Me._Label13_0 = New System.Windows.Forms.Label()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me._Label7_0 = New System.Windows.Forms.Label()
        Me._Label8_0 = New System.Windows.Forms.Label()
        Me._Label6_0 = New System.Windows.Forms.Label()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me._Label9_0 = New System.Windows.Forms.Label()
        Me._Label5_0 = New System.Windows.Forms.Label()
        Me._Label4_0 = New System.Windows.Forms.Label()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Check2 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.HScroll1 = New Microsoft.VisualBasic.Compatibility.VB6.HScrollBarArray(Me.components)
        Me.HScroll2 = New Microsoft.VisualBasic.Compatibility.VB6.HScrollBarArray(Me.components)
        Me.HScroll3 = New Microsoft.VisualBasic.Compatibility.VB6.HScrollBarArray(Me.components)
        Me.HScroll4 = New Microsoft.VisualBasic.Compatibility.VB6.HScrollBarArray(Me.components)
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label16 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label17 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label18 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label19 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label6 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Picture1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Text5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.VScroll1 = New Microsoft.VisualBasic.Compatibility.VB6.VScrollBarArray(Me.components)
        Me.VScroll2 = New Microsoft.VisualBasic.Compatibility.VB6.VScrollBarArray(Me.components)
        Me.cap = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.menuext = New System.Windows.Forms.MenuItem()
        Me.menuret = New System.Windows.Forms.MenuItem()
        Me.menuhlpe = New System.Windows.Forms.MenuItem()
        Me.menuhdisp = New System.Windows.Forms.MenuItem()
        Me.Ver = New System.Windows.Forms.MenuItem()
        Me.Verdisp = New System.Windows.Forms.MenuItem()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label29 = New System.Windows.Forms.Label()
        Me._cap_5.SuspendLayout()
        CType(Me._Picture1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._cap_4.SuspendLayout()
        CType(Me._Picture1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._cap_3.SuspendLayout()
        CType(Me._Picture1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._cap_2.SuspendLayout()
        CType(Me._Picture1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._cap_1.SuspendLayout()
        CType(Me._Picture1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._cap_0.SuspendLayout()
        CType(Me._Picture1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HScroll2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HScroll3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HScroll4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VScroll2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(0, 8)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(49, 27)
        Me.Command4.TabIndex = 194
        Me.Command4.Text = "開始"
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(200, 8)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(41, 32)
        Me.Command3.TabIndex = 193
        Me.Command3.Text = "戻る"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        '_cap_5
        '
        Me._cap_5.BackColor = System.Drawing.SystemColors.Control
        Me._cap_5.Controls.Add(Me.Button6)
        Me._cap_5.Controls.Add(Me.CheckBox6)
        Me._cap_5.Controls.Add(Me._HScroll3_5)
        Me._cap_5.Controls.Add(Me._HScroll2_5)
        Me._cap_5.Controls.Add(Me._HScroll1_5)
        Me._cap_5.Controls.Add(Me._VScroll1_5)
        Me._cap_5.Controls.Add(Me._VScroll2_5)
        Me._cap_5.Controls.Add(Me._HScroll4_5)
        Me._cap_5.Controls.Add(Me._Check2_5)
        Me._cap_5.Controls.Add(Me._Check1_5)
        Me._cap_5.Controls.Add(Me._Picture1_5)
        Me._cap_5.Controls.Add(Me._Text1_5)
        Me._cap_5.Controls.Add(Me._Text5_5)
        Me._cap_5.Controls.Add(Me._Text4_5)
        Me._cap_5.Controls.Add(Me._Text2_5)
        Me._cap_5.Controls.Add(Me._Label15_5)
        Me._cap_5.Controls.Add(Me._Label16_5)
        Me._cap_5.Controls.Add(Me._Label17_5)
        Me._cap_5.Controls.Add(Me._Label18_5)
        Me._cap_5.Controls.Add(Me._Label14_5)
        Me._cap_5.Controls.Add(Me._Label13_5)
        Me._cap_5.Controls.Add(Me._Label2_5)
        Me._cap_5.Controls.Add(Me._Label19_5)
        Me._cap_5.Controls.Add(Me._Label1_5)
        Me._cap_5.Controls.Add(Me._Label4_5)
        Me._cap_5.Controls.Add(Me._Label5_5)
        Me._cap_5.Controls.Add(Me._Label9_5)
        Me._cap_5.Controls.Add(Me._Label3_5)
        Me._cap_5.Controls.Add(Me._Label6_5)
        Me._cap_5.Controls.Add(Me._Label8_5)
        Me._cap_5.Controls.Add(Me._Label7_5)
        Me._cap_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cap.SetIndex(Me._cap_5, CType(5, Short))
        Me._cap_5.Location = New System.Drawing.Point(615, 400)
        Me._cap_5.Name = "_cap_5"
        Me._cap_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cap_5.Size = New System.Drawing.Size(300, 345)
        Me._cap_5.TabIndex = 66
        Me._cap_5.TabStop = False
        Me._cap_5.Text = "キャプチャ画面"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(210, 84)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 30)
        Me.Button6.TabIndex = 209
        Me.Button6.Text = "再生"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox6.Location = New System.Drawing.Point(200, 60)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox6.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox6.TabIndex = 207
        Me.CheckBox6.Text = "録画"
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        '_HScroll3_5
        '
        Me._HScroll3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll3.SetIndex(Me._HScroll3_5, CType(5, Short))
        Me._HScroll3_5.LargeChange = 1
        Me._HScroll3_5.Location = New System.Drawing.Point(195, 325)
        Me._HScroll3_5.Maximum = 20
        Me._HScroll3_5.Name = "_HScroll3_5"
        Me._HScroll3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll3_5.Size = New System.Drawing.Size(70, 15)
        Me._HScroll3_5.TabIndex = 151
        Me._HScroll3_5.TabStop = True
        Me._HScroll3_5.Value = 10
        '
        '_HScroll2_5
        '
        Me._HScroll2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll2.SetIndex(Me._HScroll2_5, CType(5, Short))
        Me._HScroll2_5.LargeChange = 1
        Me._HScroll2_5.Location = New System.Drawing.Point(110, 325)
        Me._HScroll2_5.Maximum = 20
        Me._HScroll2_5.Name = "_HScroll2_5"
        Me._HScroll2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll2_5.Size = New System.Drawing.Size(70, 15)
        Me._HScroll2_5.TabIndex = 146
        Me._HScroll2_5.TabStop = True
        Me._HScroll2_5.Value = 10
        '
        '_HScroll1_5
        '
        Me._HScroll1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll1.SetIndex(Me._HScroll1_5, CType(5, Short))
        Me._HScroll1_5.LargeChange = 1
        Me._HScroll1_5.Location = New System.Drawing.Point(30, 325)
        Me._HScroll1_5.Maximum = 20
        Me._HScroll1_5.Name = "_HScroll1_5"
        Me._HScroll1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll1_5.Size = New System.Drawing.Size(70, 15)
        Me._HScroll1_5.TabIndex = 141
        Me._HScroll1_5.TabStop = True
        Me._HScroll1_5.Value = 10
        '
        '_VScroll1_5
        '
        Me._VScroll1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.SetIndex(Me._VScroll1_5, CType(5, Short))
        Me._VScroll1_5.LargeChange = 1
        Me._VScroll1_5.Location = New System.Drawing.Point(280, 155)
        Me._VScroll1_5.Maximum = 20
        Me._VScroll1_5.Minimum = 1
        Me._VScroll1_5.Name = "_VScroll1_5"
        Me._VScroll1_5.Size = New System.Drawing.Size(15, 145)
        Me._VScroll1_5.TabIndex = 136
        Me._VScroll1_5.TabStop = True
        Me._VScroll1_5.Value = 20
        '
        '_VScroll2_5
        '
        Me._VScroll2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll2.SetIndex(Me._VScroll2_5, CType(5, Short))
        Me._VScroll2_5.LargeChange = 1
        Me._VScroll2_5.Location = New System.Drawing.Point(5, 155)
        Me._VScroll2_5.Maximum = 10
        Me._VScroll2_5.Minimum = 1
        Me._VScroll2_5.Name = "_VScroll2_5"
        Me._VScroll2_5.Size = New System.Drawing.Size(15, 145)
        Me._VScroll2_5.TabIndex = 131
        Me._VScroll2_5.TabStop = True
        Me._VScroll2_5.Value = 10
        '
        '_HScroll4_5
        '
        Me._HScroll4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll4.SetIndex(Me._HScroll4_5, CType(5, Short))
        Me._HScroll4_5.LargeChange = 1
        Me._HScroll4_5.Location = New System.Drawing.Point(60, 120)
        Me._HScroll4_5.Maximum = 36
        Me._HScroll4_5.Name = "_HScroll4_5"
        Me._HScroll4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll4_5.Size = New System.Drawing.Size(195, 15)
        Me._HScroll4_5.TabIndex = 121
        Me._HScroll4_5.TabStop = True
        Me._HScroll4_5.Value = 18
        '
        '_Check2_5
        '
        Me._Check2_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_5, CType(5, Short))
        Me._Check2_5.Location = New System.Drawing.Point(245, 40)
        Me._Check2_5.Name = "_Check2_5"
        Me._Check2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_5.Size = New System.Drawing.Size(50, 20)
        Me._Check2_5.TabIndex = 116
        Me._Check2_5.Text = "色調"
        Me._Check2_5.UseVisualStyleBackColor = False
        '
        '_Check1_5
        '
        Me._Check1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_5, CType(5, Short))
        Me._Check1_5.Location = New System.Drawing.Point(200, 40)
        Me._Check1_5.Name = "_Check1_5"
        Me._Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_5.Size = New System.Drawing.Size(50, 20)
        Me._Check1_5.TabIndex = 111
        Me._Check1_5.Text = "加工"
        Me._Check1_5.UseVisualStyleBackColor = False
        '
        '_Picture1_5
        '
        Me._Picture1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Picture1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_5, CType(5, Short))
        Me._Picture1_5.Location = New System.Drawing.Point(25, 155)
        Me._Picture1_5.Name = "_Picture1_5"
        Me._Picture1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_5.Size = New System.Drawing.Size(250, 150)
        Me._Picture1_5.TabIndex = 90
        Me._Picture1_5.TabStop = False
        '
        '_Text1_5
        '
        Me._Text1_5.AcceptsReturn = True
        Me._Text1_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_5, CType(5, Short))
        Me._Text1_5.Location = New System.Drawing.Point(70, 55)
        Me._Text1_5.MaxLength = 0
        Me._Text1_5.Name = "_Text1_5"
        Me._Text1_5.ReadOnly = True
        Me._Text1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_5.Size = New System.Drawing.Size(120, 19)
        Me._Text1_5.TabIndex = 70
        '
        '_Text5_5
        '
        Me._Text5_5.AcceptsReturn = True
        Me._Text5_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_5, CType(5, Short))
        Me._Text5_5.Location = New System.Drawing.Point(70, 15)
        Me._Text5_5.MaxLength = 0
        Me._Text5_5.Name = "_Text5_5"
        Me._Text5_5.ReadOnly = True
        Me._Text5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_5.Size = New System.Drawing.Size(17, 19)
        Me._Text5_5.TabIndex = 69
        '
        '_Text4_5
        '
        Me._Text4_5.AcceptsReturn = True
        Me._Text4_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_5, CType(5, Short))
        Me._Text4_5.Location = New System.Drawing.Point(90, 15)
        Me._Text4_5.MaxLength = 0
        Me._Text4_5.Name = "_Text4_5"
        Me._Text4_5.ReadOnly = True
        Me._Text4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_5.Size = New System.Drawing.Size(190, 19)
        Me._Text4_5.TabIndex = 68
        '
        '_Text2_5
        '
        Me._Text2_5.AcceptsReturn = True
        Me._Text2_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_5, CType(5, Short))
        Me._Text2_5.Location = New System.Drawing.Point(70, 35)
        Me._Text2_5.MaxLength = 0
        Me._Text2_5.Name = "_Text2_5"
        Me._Text2_5.ReadOnly = True
        Me._Text2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_5.Size = New System.Drawing.Size(121, 19)
        Me._Text2_5.TabIndex = 67
        '
        '_Label15_5
        '
        Me._Label15_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_5, CType(5, Short))
        Me._Label15_5.Location = New System.Drawing.Point(280, 310)
        Me._Label15_5.Name = "_Label15_5"
        Me._Label15_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_5.Size = New System.Drawing.Size(20, 15)
        Me._Label15_5.TabIndex = 186
        Me._Label15_5.Text = "暗"
        '
        '_Label16_5
        '
        Me._Label16_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_5, CType(5, Short))
        Me._Label16_5.Location = New System.Drawing.Point(280, 135)
        Me._Label16_5.Name = "_Label16_5"
        Me._Label16_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_5.Size = New System.Drawing.Size(20, 15)
        Me._Label16_5.TabIndex = 181
        Me._Label16_5.Text = "明"
        '
        '_Label17_5
        '
        Me._Label17_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_5, CType(5, Short))
        Me._Label17_5.Location = New System.Drawing.Point(5, 310)
        Me._Label17_5.Name = "_Label17_5"
        Me._Label17_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_5.Size = New System.Drawing.Size(20, 15)
        Me._Label17_5.TabIndex = 176
        Me._Label17_5.Text = "小"
        '
        '_Label18_5
        '
        Me._Label18_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.SetIndex(Me._Label18_5, CType(5, Short))
        Me._Label18_5.Location = New System.Drawing.Point(5, 135)
        Me._Label18_5.Name = "_Label18_5"
        Me._Label18_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_5.Size = New System.Drawing.Size(20, 15)
        Me._Label18_5.TabIndex = 171
        Me._Label18_5.Text = "大"
        '
        '_Label14_5
        '
        Me._Label14_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_5, CType(5, Short))
        Me._Label14_5.Location = New System.Drawing.Point(199, 310)
        Me._Label14_5.Name = "_Label14_5"
        Me._Label14_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_5.Size = New System.Drawing.Size(50, 15)
        Me._Label14_5.TabIndex = 166
        Me._Label14_5.Text = "BLUE"
        Me._Label14_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label13_5
        '
        Me._Label13_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_5, CType(5, Short))
        Me._Label13_5.Location = New System.Drawing.Point(115, 310)
        Me._Label13_5.Name = "_Label13_5"
        Me._Label13_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_5.Size = New System.Drawing.Size(50, 15)
        Me._Label13_5.TabIndex = 161
        Me._Label13_5.Text = "GREEN"
        Me._Label13_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
        Me._Label2_5.Location = New System.Drawing.Point(37, 310)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(50, 15)
        Me._Label2_5.TabIndex = 156
        Me._Label2_5.Text = "RED"
        Me._Label2_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label19_5
        '
        Me._Label19_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_5, CType(5, Short))
        Me._Label19_5.Location = New System.Drawing.Point(115, 135)
        Me._Label19_5.Name = "_Label19_5"
        Me._Label19_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_5.Size = New System.Drawing.Size(90, 15)
        Me._Label19_5.TabIndex = 126
        Me._Label19_5.Text = "-180    0    180"
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(8, 55)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(55, 19)
        Me._Label1_5.TabIndex = 78
        Me._Label1_5.Text = "取込中"
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_5
        '
        Me._Label4_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label4_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_5, CType(5, Short))
        Me._Label4_5.Location = New System.Drawing.Point(8, 75)
        Me._Label4_5.Name = "_Label4_5"
        Me._Label4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_5.Size = New System.Drawing.Size(55, 19)
        Me._Label4_5.TabIndex = 77
        Me._Label4_5.Text = "形式"
        Me._Label4_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label5_5
        '
        Me._Label5_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label5_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label5_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.SetIndex(Me._Label5_5, CType(5, Short))
        Me._Label5_5.Location = New System.Drawing.Point(70, 75)
        Me._Label5_5.Name = "_Label5_5"
        Me._Label5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_5.Size = New System.Drawing.Size(73, 19)
        Me._Label5_5.TabIndex = 76
        Me._Label5_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label9_5
        '
        Me._Label9_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label9_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.SetIndex(Me._Label9_5, CType(5, Short))
        Me._Label9_5.Location = New System.Drawing.Point(150, 75)
        Me._Label9_5.Name = "_Label9_5"
        Me._Label9_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_5.Size = New System.Drawing.Size(40, 19)
        Me._Label9_5.TabIndex = 75
        Me._Label9_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(8, 95)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(55, 19)
        Me._Label3_5.TabIndex = 74
        Me._Label3_5.Text = "Size"
        Me._Label3_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label6_5
        '
        Me._Label6_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label6_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label6_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.SetIndex(Me._Label6_5, CType(5, Short))
        Me._Label6_5.Location = New System.Drawing.Point(70, 95)
        Me._Label6_5.Name = "_Label6_5"
        Me._Label6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_5.Size = New System.Drawing.Size(120, 19)
        Me._Label6_5.TabIndex = 73
        Me._Label6_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label8_5
        '
        Me._Label8_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label8_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.SetIndex(Me._Label8_5, CType(5, Short))
        Me._Label8_5.Location = New System.Drawing.Point(8, 15)
        Me._Label8_5.Name = "_Label8_5"
        Me._Label8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_5.Size = New System.Drawing.Size(55, 19)
        Me._Label8_5.TabIndex = 72
        Me._Label8_5.Text = "カメラ"
        Me._Label8_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label7_5
        '
        Me._Label7_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label7_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
        Me._Label7_5.Location = New System.Drawing.Point(8, 35)
        Me._Label7_5.Name = "_Label7_5"
        Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_5.Size = New System.Drawing.Size(55, 19)
        Me._Label7_5.TabIndex = 71
        Me._Label7_5.Text = "書込先"
        Me._Label7_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_cap_4
        '
        Me._cap_4.BackColor = System.Drawing.SystemColors.Control
        Me._cap_4.Controls.Add(Me.Button5)
        Me._cap_4.Controls.Add(Me.CheckBox5)
        Me._cap_4.Controls.Add(Me._HScroll3_4)
        Me._cap_4.Controls.Add(Me._HScroll2_4)
        Me._cap_4.Controls.Add(Me._HScroll1_4)
        Me._cap_4.Controls.Add(Me._VScroll1_4)
        Me._cap_4.Controls.Add(Me._VScroll2_4)
        Me._cap_4.Controls.Add(Me._HScroll4_4)
        Me._cap_4.Controls.Add(Me._Check2_4)
        Me._cap_4.Controls.Add(Me._Check1_4)
        Me._cap_4.Controls.Add(Me._Picture1_4)
        Me._cap_4.Controls.Add(Me._Text1_4)
        Me._cap_4.Controls.Add(Me._Text5_4)
        Me._cap_4.Controls.Add(Me._Text4_4)
        Me._cap_4.Controls.Add(Me._Text2_4)
        Me._cap_4.Controls.Add(Me._Label15_4)
        Me._cap_4.Controls.Add(Me._Label16_4)
        Me._cap_4.Controls.Add(Me._Label17_4)
        Me._cap_4.Controls.Add(Me._Label18_4)
        Me._cap_4.Controls.Add(Me._Label14_4)
        Me._cap_4.Controls.Add(Me._Label13_4)
        Me._cap_4.Controls.Add(Me._Label2_4)
        Me._cap_4.Controls.Add(Me._Label19_4)
        Me._cap_4.Controls.Add(Me._Label1_4)
        Me._cap_4.Controls.Add(Me._Label4_4)
        Me._cap_4.Controls.Add(Me._Label5_4)
        Me._cap_4.Controls.Add(Me._Label9_4)
        Me._cap_4.Controls.Add(Me._Label3_4)
        Me._cap_4.Controls.Add(Me._Label6_4)
        Me._cap_4.Controls.Add(Me._Label8_4)
        Me._cap_4.Controls.Add(Me._Label7_4)
        Me._cap_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cap.SetIndex(Me._cap_4, CType(4, Short))
        Me._cap_4.Location = New System.Drawing.Point(310, 400)
        Me._cap_4.Name = "_cap_4"
        Me._cap_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cap_4.Size = New System.Drawing.Size(300, 345)
        Me._cap_4.TabIndex = 53
        Me._cap_4.TabStop = False
        Me._cap_4.Text = "キャプチャ画面"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(210, 84)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 30)
        Me.Button5.TabIndex = 208
        Me.Button5.Text = "再生"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox5.Location = New System.Drawing.Point(200, 60)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox5.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox5.TabIndex = 207
        Me.CheckBox5.Text = "録画"
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        '_HScroll3_4
        '
        Me._HScroll3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll3.SetIndex(Me._HScroll3_4, CType(4, Short))
        Me._HScroll3_4.LargeChange = 1
        Me._HScroll3_4.Location = New System.Drawing.Point(195, 325)
        Me._HScroll3_4.Maximum = 20
        Me._HScroll3_4.Name = "_HScroll3_4"
        Me._HScroll3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll3_4.Size = New System.Drawing.Size(70, 15)
        Me._HScroll3_4.TabIndex = 150
        Me._HScroll3_4.TabStop = True
        Me._HScroll3_4.Value = 10
        '
        '_HScroll2_4
        '
        Me._HScroll2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll2.SetIndex(Me._HScroll2_4, CType(4, Short))
        Me._HScroll2_4.LargeChange = 1
        Me._HScroll2_4.Location = New System.Drawing.Point(110, 325)
        Me._HScroll2_4.Maximum = 20
        Me._HScroll2_4.Name = "_HScroll2_4"
        Me._HScroll2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll2_4.Size = New System.Drawing.Size(70, 15)
        Me._HScroll2_4.TabIndex = 145
        Me._HScroll2_4.TabStop = True
        Me._HScroll2_4.Value = 10
        '
        '_HScroll1_4
        '
        Me._HScroll1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll1.SetIndex(Me._HScroll1_4, CType(4, Short))
        Me._HScroll1_4.LargeChange = 1
        Me._HScroll1_4.Location = New System.Drawing.Point(30, 325)
        Me._HScroll1_4.Maximum = 20
        Me._HScroll1_4.Name = "_HScroll1_4"
        Me._HScroll1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll1_4.Size = New System.Drawing.Size(70, 15)
        Me._HScroll1_4.TabIndex = 140
        Me._HScroll1_4.TabStop = True
        Me._HScroll1_4.Value = 10
        '
        '_VScroll1_4
        '
        Me._VScroll1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.SetIndex(Me._VScroll1_4, CType(4, Short))
        Me._VScroll1_4.LargeChange = 1
        Me._VScroll1_4.Location = New System.Drawing.Point(280, 155)
        Me._VScroll1_4.Maximum = 20
        Me._VScroll1_4.Minimum = 1
        Me._VScroll1_4.Name = "_VScroll1_4"
        Me._VScroll1_4.Size = New System.Drawing.Size(15, 145)
        Me._VScroll1_4.TabIndex = 135
        Me._VScroll1_4.TabStop = True
        Me._VScroll1_4.Value = 20
        '
        '_VScroll2_4
        '
        Me._VScroll2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll2.SetIndex(Me._VScroll2_4, CType(4, Short))
        Me._VScroll2_4.LargeChange = 1
        Me._VScroll2_4.Location = New System.Drawing.Point(5, 155)
        Me._VScroll2_4.Maximum = 10
        Me._VScroll2_4.Minimum = 1
        Me._VScroll2_4.Name = "_VScroll2_4"
        Me._VScroll2_4.Size = New System.Drawing.Size(15, 145)
        Me._VScroll2_4.TabIndex = 130
        Me._VScroll2_4.TabStop = True
        Me._VScroll2_4.Value = 10
        '
        '_HScroll4_4
        '
        Me._HScroll4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll4.SetIndex(Me._HScroll4_4, CType(4, Short))
        Me._HScroll4_4.LargeChange = 1
        Me._HScroll4_4.Location = New System.Drawing.Point(60, 120)
        Me._HScroll4_4.Maximum = 36
        Me._HScroll4_4.Name = "_HScroll4_4"
        Me._HScroll4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll4_4.Size = New System.Drawing.Size(195, 15)
        Me._HScroll4_4.TabIndex = 120
        Me._HScroll4_4.TabStop = True
        Me._HScroll4_4.Value = 18
        '
        '_Check2_4
        '
        Me._Check2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_4, CType(4, Short))
        Me._Check2_4.Location = New System.Drawing.Point(245, 40)
        Me._Check2_4.Name = "_Check2_4"
        Me._Check2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_4.Size = New System.Drawing.Size(50, 20)
        Me._Check2_4.TabIndex = 115
        Me._Check2_4.Text = "色調"
        Me._Check2_4.UseVisualStyleBackColor = False
        '
        '_Check1_4
        '
        Me._Check1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_4, CType(4, Short))
        Me._Check1_4.Location = New System.Drawing.Point(200, 40)
        Me._Check1_4.Name = "_Check1_4"
        Me._Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_4.Size = New System.Drawing.Size(50, 20)
        Me._Check1_4.TabIndex = 110
        Me._Check1_4.Text = "加工"
        Me._Check1_4.UseVisualStyleBackColor = False
        '
        '_Picture1_4
        '
        Me._Picture1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Picture1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_4, CType(4, Short))
        Me._Picture1_4.Location = New System.Drawing.Point(25, 155)
        Me._Picture1_4.Name = "_Picture1_4"
        Me._Picture1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_4.Size = New System.Drawing.Size(250, 150)
        Me._Picture1_4.TabIndex = 89
        Me._Picture1_4.TabStop = False
        '
        '_Text1_4
        '
        Me._Text1_4.AcceptsReturn = True
        Me._Text1_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_4, CType(4, Short))
        Me._Text1_4.Location = New System.Drawing.Point(70, 55)
        Me._Text1_4.MaxLength = 0
        Me._Text1_4.Name = "_Text1_4"
        Me._Text1_4.ReadOnly = True
        Me._Text1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_4.Size = New System.Drawing.Size(120, 19)
        Me._Text1_4.TabIndex = 57
        '
        '_Text5_4
        '
        Me._Text5_4.AcceptsReturn = True
        Me._Text5_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_4, CType(4, Short))
        Me._Text5_4.Location = New System.Drawing.Point(70, 15)
        Me._Text5_4.MaxLength = 0
        Me._Text5_4.Name = "_Text5_4"
        Me._Text5_4.ReadOnly = True
        Me._Text5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_4.Size = New System.Drawing.Size(17, 19)
        Me._Text5_4.TabIndex = 56
        '
        '_Text4_4
        '
        Me._Text4_4.AcceptsReturn = True
        Me._Text4_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_4, CType(4, Short))
        Me._Text4_4.Location = New System.Drawing.Point(90, 15)
        Me._Text4_4.MaxLength = 0
        Me._Text4_4.Name = "_Text4_4"
        Me._Text4_4.ReadOnly = True
        Me._Text4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_4.Size = New System.Drawing.Size(190, 19)
        Me._Text4_4.TabIndex = 55
        '
        '_Text2_4
        '
        Me._Text2_4.AcceptsReturn = True
        Me._Text2_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_4, CType(4, Short))
        Me._Text2_4.Location = New System.Drawing.Point(70, 35)
        Me._Text2_4.MaxLength = 0
        Me._Text2_4.Name = "_Text2_4"
        Me._Text2_4.ReadOnly = True
        Me._Text2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_4.Size = New System.Drawing.Size(121, 19)
        Me._Text2_4.TabIndex = 54
        '
        '_Label15_4
        '
        Me._Label15_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_4, CType(4, Short))
        Me._Label15_4.Location = New System.Drawing.Point(280, 310)
        Me._Label15_4.Name = "_Label15_4"
        Me._Label15_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_4.Size = New System.Drawing.Size(20, 15)
        Me._Label15_4.TabIndex = 185
        Me._Label15_4.Text = "暗"
        '
        '_Label16_4
        '
        Me._Label16_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_4, CType(4, Short))
        Me._Label16_4.Location = New System.Drawing.Point(280, 135)
        Me._Label16_4.Name = "_Label16_4"
        Me._Label16_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_4.Size = New System.Drawing.Size(20, 15)
        Me._Label16_4.TabIndex = 180
        Me._Label16_4.Text = "明"
        '
        '_Label17_4
        '
        Me._Label17_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_4, CType(4, Short))
        Me._Label17_4.Location = New System.Drawing.Point(5, 310)
        Me._Label17_4.Name = "_Label17_4"
        Me._Label17_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_4.Size = New System.Drawing.Size(20, 15)
        Me._Label17_4.TabIndex = 175
        Me._Label17_4.Text = "小"
        '
        '_Label18_4
        '
        Me._Label18_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.SetIndex(Me._Label18_4, CType(4, Short))
        Me._Label18_4.Location = New System.Drawing.Point(6, 135)
        Me._Label18_4.Name = "_Label18_4"
        Me._Label18_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_4.Size = New System.Drawing.Size(20, 15)
        Me._Label18_4.TabIndex = 170
        Me._Label18_4.Text = "大"
        '
        '_Label14_4
        '
        Me._Label14_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_4, CType(4, Short))
        Me._Label14_4.Location = New System.Drawing.Point(199, 310)
        Me._Label14_4.Name = "_Label14_4"
        Me._Label14_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_4.Size = New System.Drawing.Size(50, 15)
        Me._Label14_4.TabIndex = 165
        Me._Label14_4.Text = "BLUE"
        Me._Label14_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label13_4
        '
        Me._Label13_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_4, CType(4, Short))
        Me._Label13_4.Location = New System.Drawing.Point(115, 310)
        Me._Label13_4.Name = "_Label13_4"
        Me._Label13_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_4.Size = New System.Drawing.Size(50, 15)
        Me._Label13_4.TabIndex = 160
        Me._Label13_4.Text = "GREEN"
        Me._Label13_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(37, 310)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(50, 15)
        Me._Label2_4.TabIndex = 155
        Me._Label2_4.Text = "RED"
        Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label19_4
        '
        Me._Label19_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_4, CType(4, Short))
        Me._Label19_4.Location = New System.Drawing.Point(115, 135)
        Me._Label19_4.Name = "_Label19_4"
        Me._Label19_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_4.Size = New System.Drawing.Size(90, 15)
        Me._Label19_4.TabIndex = 125
        Me._Label19_4.Text = "-180    0    180"
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(8, 55)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(55, 19)
        Me._Label1_4.TabIndex = 65
        Me._Label1_4.Text = "取込中"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_4
        '
        Me._Label4_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
        Me._Label4_4.Location = New System.Drawing.Point(8, 75)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_4.Size = New System.Drawing.Size(55, 19)
        Me._Label4_4.TabIndex = 64
        Me._Label4_4.Text = "形式"
        Me._Label4_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label5_4
        '
        Me._Label5_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label5_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
        Me._Label5_4.Location = New System.Drawing.Point(70, 75)
        Me._Label5_4.Name = "_Label5_4"
        Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_4.Size = New System.Drawing.Size(73, 19)
        Me._Label5_4.TabIndex = 63
        Me._Label5_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label9_4
        '
        Me._Label9_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label9_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.SetIndex(Me._Label9_4, CType(4, Short))
        Me._Label9_4.Location = New System.Drawing.Point(150, 75)
        Me._Label9_4.Name = "_Label9_4"
        Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_4.Size = New System.Drawing.Size(40, 19)
        Me._Label9_4.TabIndex = 62
        Me._Label9_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(8, 95)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(55, 19)
        Me._Label3_4.TabIndex = 61
        Me._Label3_4.Text = "Size"
        Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label6_4
        '
        Me._Label6_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label6_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label6_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.SetIndex(Me._Label6_4, CType(4, Short))
        Me._Label6_4.Location = New System.Drawing.Point(70, 95)
        Me._Label6_4.Name = "_Label6_4"
        Me._Label6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_4.Size = New System.Drawing.Size(120, 19)
        Me._Label6_4.TabIndex = 60
        Me._Label6_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label8_4
        '
        Me._Label8_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label8_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.SetIndex(Me._Label8_4, CType(4, Short))
        Me._Label8_4.Location = New System.Drawing.Point(8, 15)
        Me._Label8_4.Name = "_Label8_4"
        Me._Label8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_4.Size = New System.Drawing.Size(55, 19)
        Me._Label8_4.TabIndex = 59
        Me._Label8_4.Text = "カメラ"
        Me._Label8_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label7_4
        '
        Me._Label7_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label7_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        Me._Label7_4.Location = New System.Drawing.Point(8, 35)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(55, 19)
        Me._Label7_4.TabIndex = 58
        Me._Label7_4.Text = "書込先"
        Me._Label7_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_cap_3
        '
        Me._cap_3.BackColor = System.Drawing.SystemColors.Control
        Me._cap_3.Controls.Add(Me.Button4)
        Me._cap_3.Controls.Add(Me.CheckBox4)
        Me._cap_3.Controls.Add(Me._HScroll3_3)
        Me._cap_3.Controls.Add(Me._HScroll2_3)
        Me._cap_3.Controls.Add(Me._HScroll1_3)
        Me._cap_3.Controls.Add(Me._VScroll1_3)
        Me._cap_3.Controls.Add(Me._VScroll2_3)
        Me._cap_3.Controls.Add(Me._HScroll4_3)
        Me._cap_3.Controls.Add(Me._Check2_3)
        Me._cap_3.Controls.Add(Me._Check1_3)
        Me._cap_3.Controls.Add(Me._Picture1_3)
        Me._cap_3.Controls.Add(Me._Text1_3)
        Me._cap_3.Controls.Add(Me._Text5_3)
        Me._cap_3.Controls.Add(Me._Text4_3)
        Me._cap_3.Controls.Add(Me._Text2_3)
        Me._cap_3.Controls.Add(Me._Label15_3)
        Me._cap_3.Controls.Add(Me._Label16_3)
        Me._cap_3.Controls.Add(Me._Label17_3)
        Me._cap_3.Controls.Add(Me._Label18_3)
        Me._cap_3.Controls.Add(Me._Label14_3)
        Me._cap_3.Controls.Add(Me._Label13_3)
        Me._cap_3.Controls.Add(Me._Label2_3)
        Me._cap_3.Controls.Add(Me._Label19_3)
        Me._cap_3.Controls.Add(Me._Label1_3)
        Me._cap_3.Controls.Add(Me._Label4_3)
        Me._cap_3.Controls.Add(Me._Label5_3)
        Me._cap_3.Controls.Add(Me._Label9_3)
        Me._cap_3.Controls.Add(Me._Label3_3)
        Me._cap_3.Controls.Add(Me._Label6_3)
        Me._cap_3.Controls.Add(Me._Label8_3)
        Me._cap_3.Controls.Add(Me._Label7_3)
        Me._cap_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cap.SetIndex(Me._cap_3, CType(3, Short))
        Me._cap_3.Location = New System.Drawing.Point(5, 400)
        Me._cap_3.Name = "_cap_3"
        Me._cap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cap_3.Size = New System.Drawing.Size(300, 345)
        Me._cap_3.TabIndex = 40
        Me._cap_3.TabStop = False
        Me._cap_3.Text = "キャプチャ画面"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(210, 84)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 30)
        Me.Button4.TabIndex = 208
        Me.Button4.Text = "再生"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox4.Location = New System.Drawing.Point(200, 60)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox4.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox4.TabIndex = 207
        Me.CheckBox4.Text = "録画"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        '_HScroll3_3
        '
        Me._HScroll3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll3.SetIndex(Me._HScroll3_3, CType(3, Short))
        Me._HScroll3_3.LargeChange = 1
        Me._HScroll3_3.Location = New System.Drawing.Point(195, 325)
        Me._HScroll3_3.Maximum = 20
        Me._HScroll3_3.Name = "_HScroll3_3"
        Me._HScroll3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll3_3.Size = New System.Drawing.Size(70, 15)
        Me._HScroll3_3.TabIndex = 149
        Me._HScroll3_3.TabStop = True
        Me._HScroll3_3.Value = 10
        '
        '_HScroll2_3
        '
        Me._HScroll2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll2.SetIndex(Me._HScroll2_3, CType(3, Short))
        Me._HScroll2_3.LargeChange = 1
        Me._HScroll2_3.Location = New System.Drawing.Point(110, 325)
        Me._HScroll2_3.Maximum = 20
        Me._HScroll2_3.Name = "_HScroll2_3"
        Me._HScroll2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll2_3.Size = New System.Drawing.Size(70, 15)
        Me._HScroll2_3.TabIndex = 144
        Me._HScroll2_3.TabStop = True
        Me._HScroll2_3.Value = 10
        '
        '_HScroll1_3
        '
        Me._HScroll1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll1.SetIndex(Me._HScroll1_3, CType(3, Short))
        Me._HScroll1_3.LargeChange = 1
        Me._HScroll1_3.Location = New System.Drawing.Point(30, 325)
        Me._HScroll1_3.Maximum = 20
        Me._HScroll1_3.Name = "_HScroll1_3"
        Me._HScroll1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll1_3.Size = New System.Drawing.Size(70, 15)
        Me._HScroll1_3.TabIndex = 139
        Me._HScroll1_3.TabStop = True
        Me._HScroll1_3.Value = 10
        '
        '_VScroll1_3
        '
        Me._VScroll1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.SetIndex(Me._VScroll1_3, CType(3, Short))
        Me._VScroll1_3.LargeChange = 1
        Me._VScroll1_3.Location = New System.Drawing.Point(280, 155)
        Me._VScroll1_3.Maximum = 20
        Me._VScroll1_3.Minimum = 1
        Me._VScroll1_3.Name = "_VScroll1_3"
        Me._VScroll1_3.Size = New System.Drawing.Size(15, 145)
        Me._VScroll1_3.TabIndex = 134
        Me._VScroll1_3.TabStop = True
        Me._VScroll1_3.Value = 20
        '
        '_VScroll2_3
        '
        Me._VScroll2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll2.SetIndex(Me._VScroll2_3, CType(3, Short))
        Me._VScroll2_3.LargeChange = 1
        Me._VScroll2_3.Location = New System.Drawing.Point(5, 155)
        Me._VScroll2_3.Maximum = 10
        Me._VScroll2_3.Minimum = 1
        Me._VScroll2_3.Name = "_VScroll2_3"
        Me._VScroll2_3.Size = New System.Drawing.Size(15, 145)
        Me._VScroll2_3.TabIndex = 129
        Me._VScroll2_3.TabStop = True
        Me._VScroll2_3.Value = 10
        '
        '_HScroll4_3
        '
        Me._HScroll4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll4.SetIndex(Me._HScroll4_3, CType(3, Short))
        Me._HScroll4_3.LargeChange = 1
        Me._HScroll4_3.Location = New System.Drawing.Point(60, 120)
        Me._HScroll4_3.Maximum = 36
        Me._HScroll4_3.Name = "_HScroll4_3"
        Me._HScroll4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll4_3.Size = New System.Drawing.Size(195, 15)
        Me._HScroll4_3.TabIndex = 119
        Me._HScroll4_3.TabStop = True
        Me._HScroll4_3.Value = 18
        '
        '_Check2_3
        '
        Me._Check2_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_3, CType(3, Short))
        Me._Check2_3.Location = New System.Drawing.Point(245, 40)
        Me._Check2_3.Name = "_Check2_3"
        Me._Check2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_3.Size = New System.Drawing.Size(50, 20)
        Me._Check2_3.TabIndex = 114
        Me._Check2_3.Text = "色調"
        Me._Check2_3.UseVisualStyleBackColor = False
        '
        '_Check1_3
        '
        Me._Check1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
        Me._Check1_3.Location = New System.Drawing.Point(200, 40)
        Me._Check1_3.Name = "_Check1_3"
        Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_3.Size = New System.Drawing.Size(50, 20)
        Me._Check1_3.TabIndex = 109
        Me._Check1_3.Text = "加工"
        Me._Check1_3.UseVisualStyleBackColor = False
        '
        '_Picture1_3
        '
        Me._Picture1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Picture1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_3, CType(3, Short))
        Me._Picture1_3.Location = New System.Drawing.Point(25, 155)
        Me._Picture1_3.Name = "_Picture1_3"
        Me._Picture1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_3.Size = New System.Drawing.Size(250, 150)
        Me._Picture1_3.TabIndex = 88
        Me._Picture1_3.TabStop = False
        '
        '_Text1_3
        '
        Me._Text1_3.AcceptsReturn = True
        Me._Text1_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
        Me._Text1_3.Location = New System.Drawing.Point(70, 55)
        Me._Text1_3.MaxLength = 0
        Me._Text1_3.Name = "_Text1_3"
        Me._Text1_3.ReadOnly = True
        Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_3.Size = New System.Drawing.Size(120, 19)
        Me._Text1_3.TabIndex = 44
        '
        '_Text5_3
        '
        Me._Text5_3.AcceptsReturn = True
        Me._Text5_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_3, CType(3, Short))
        Me._Text5_3.Location = New System.Drawing.Point(70, 15)
        Me._Text5_3.MaxLength = 0
        Me._Text5_3.Name = "_Text5_3"
        Me._Text5_3.ReadOnly = True
        Me._Text5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_3.Size = New System.Drawing.Size(17, 19)
        Me._Text5_3.TabIndex = 43
        '
        '_Text4_3
        '
        Me._Text4_3.AcceptsReturn = True
        Me._Text4_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_3, CType(3, Short))
        Me._Text4_3.Location = New System.Drawing.Point(90, 15)
        Me._Text4_3.MaxLength = 0
        Me._Text4_3.Name = "_Text4_3"
        Me._Text4_3.ReadOnly = True
        Me._Text4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_3.Size = New System.Drawing.Size(190, 19)
        Me._Text4_3.TabIndex = 42
        '
        '_Text2_3
        '
        Me._Text2_3.AcceptsReturn = True
        Me._Text2_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_3, CType(3, Short))
        Me._Text2_3.Location = New System.Drawing.Point(70, 35)
        Me._Text2_3.MaxLength = 0
        Me._Text2_3.Name = "_Text2_3"
        Me._Text2_3.ReadOnly = True
        Me._Text2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_3.Size = New System.Drawing.Size(121, 19)
        Me._Text2_3.TabIndex = 41
        '
        '_Label15_3
        '
        Me._Label15_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_3, CType(3, Short))
        Me._Label15_3.Location = New System.Drawing.Point(280, 310)
        Me._Label15_3.Name = "_Label15_3"
        Me._Label15_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_3.Size = New System.Drawing.Size(20, 15)
        Me._Label15_3.TabIndex = 184
        Me._Label15_3.Text = "暗"
        '
        '_Label16_3
        '
        Me._Label16_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_3, CType(3, Short))
        Me._Label16_3.Location = New System.Drawing.Point(280, 135)
        Me._Label16_3.Name = "_Label16_3"
        Me._Label16_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_3.Size = New System.Drawing.Size(20, 15)
        Me._Label16_3.TabIndex = 179
        Me._Label16_3.Text = "明"
        '
        '_Label17_3
        '
        Me._Label17_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_3, CType(3, Short))
        Me._Label17_3.Location = New System.Drawing.Point(5, 310)
        Me._Label17_3.Name = "_Label17_3"
        Me._Label17_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_3.Size = New System.Drawing.Size(20, 15)
        Me._Label17_3.TabIndex = 174
        Me._Label17_3.Text = "小"
        '
        '_Label18_3
        '
        Me._Label18_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.SetIndex(Me._Label18_3, CType(3, Short))
        Me._Label18_3.Location = New System.Drawing.Point(5, 135)
        Me._Label18_3.Name = "_Label18_3"
        Me._Label18_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_3.Size = New System.Drawing.Size(20, 15)
        Me._Label18_3.TabIndex = 169
        Me._Label18_3.Text = "大"
        '
        '_Label14_3
        '
        Me._Label14_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_3, CType(3, Short))
        Me._Label14_3.Location = New System.Drawing.Point(199, 310)
        Me._Label14_3.Name = "_Label14_3"
        Me._Label14_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_3.Size = New System.Drawing.Size(50, 15)
        Me._Label14_3.TabIndex = 164
        Me._Label14_3.Text = "BLUE"
        Me._Label14_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label13_3
        '
        Me._Label13_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_3, CType(3, Short))
        Me._Label13_3.Location = New System.Drawing.Point(115, 310)
        Me._Label13_3.Name = "_Label13_3"
        Me._Label13_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_3.Size = New System.Drawing.Size(50, 15)
        Me._Label13_3.TabIndex = 159
        Me._Label13_3.Text = "GREEN"
        Me._Label13_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(37, 310)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(50, 15)
        Me._Label2_3.TabIndex = 154
        Me._Label2_3.Text = "RED"
        Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label19_3
        '
        Me._Label19_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_3, CType(3, Short))
        Me._Label19_3.Location = New System.Drawing.Point(115, 135)
        Me._Label19_3.Name = "_Label19_3"
        Me._Label19_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_3.Size = New System.Drawing.Size(90, 15)
        Me._Label19_3.TabIndex = 124
        Me._Label19_3.Text = "-180    0    180"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(8, 55)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(55, 19)
        Me._Label1_3.TabIndex = 52
        Me._Label1_3.Text = "取込中"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
        Me._Label4_3.Location = New System.Drawing.Point(8, 75)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(55, 19)
        Me._Label4_3.TabIndex = 51
        Me._Label4_3.Text = "形式"
        Me._Label4_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label5_3
        '
        Me._Label5_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label5_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
        Me._Label5_3.Location = New System.Drawing.Point(70, 75)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_3.Size = New System.Drawing.Size(73, 19)
        Me._Label5_3.TabIndex = 50
        Me._Label5_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label9_3
        '
        Me._Label9_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label9_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.SetIndex(Me._Label9_3, CType(3, Short))
        Me._Label9_3.Location = New System.Drawing.Point(150, 75)
        Me._Label9_3.Name = "_Label9_3"
        Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_3.Size = New System.Drawing.Size(40, 19)
        Me._Label9_3.TabIndex = 49
        Me._Label9_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(8, 95)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(55, 19)
        Me._Label3_3.TabIndex = 48
        Me._Label3_3.Text = "Size"
        Me._Label3_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label6_3
        '
        Me._Label6_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label6_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label6_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.SetIndex(Me._Label6_3, CType(3, Short))
        Me._Label6_3.Location = New System.Drawing.Point(70, 95)
        Me._Label6_3.Name = "_Label6_3"
        Me._Label6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_3.Size = New System.Drawing.Size(120, 19)
        Me._Label6_3.TabIndex = 47
        Me._Label6_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label8_3
        '
        Me._Label8_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label8_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.SetIndex(Me._Label8_3, CType(3, Short))
        Me._Label8_3.Location = New System.Drawing.Point(8, 15)
        Me._Label8_3.Name = "_Label8_3"
        Me._Label8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_3.Size = New System.Drawing.Size(55, 19)
        Me._Label8_3.TabIndex = 46
        Me._Label8_3.Text = "カメラ"
        Me._Label8_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label7_3
        '
        Me._Label7_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label7_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
        Me._Label7_3.Location = New System.Drawing.Point(8, 35)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_3.Size = New System.Drawing.Size(55, 19)
        Me._Label7_3.TabIndex = 45
        Me._Label7_3.Text = "書込先"
        Me._Label7_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_cap_2
        '
        Me._cap_2.BackColor = System.Drawing.SystemColors.Control
        Me._cap_2.Controls.Add(Me.Button3)
        Me._cap_2.Controls.Add(Me.CheckBox3)
        Me._cap_2.Controls.Add(Me._HScroll3_2)
        Me._cap_2.Controls.Add(Me._HScroll2_2)
        Me._cap_2.Controls.Add(Me._HScroll1_2)
        Me._cap_2.Controls.Add(Me._VScroll1_2)
        Me._cap_2.Controls.Add(Me._VScroll2_2)
        Me._cap_2.Controls.Add(Me._HScroll4_2)
        Me._cap_2.Controls.Add(Me._Check2_2)
        Me._cap_2.Controls.Add(Me._Check1_2)
        Me._cap_2.Controls.Add(Me._Picture1_2)
        Me._cap_2.Controls.Add(Me._Text1_2)
        Me._cap_2.Controls.Add(Me._Text5_2)
        Me._cap_2.Controls.Add(Me._Text4_2)
        Me._cap_2.Controls.Add(Me._Text2_2)
        Me._cap_2.Controls.Add(Me._Label15_2)
        Me._cap_2.Controls.Add(Me._Label16_2)
        Me._cap_2.Controls.Add(Me._Label17_2)
        Me._cap_2.Controls.Add(Me._Label18_2)
        Me._cap_2.Controls.Add(Me._Label14_2)
        Me._cap_2.Controls.Add(Me._Label13_2)
        Me._cap_2.Controls.Add(Me._Label2_2)
        Me._cap_2.Controls.Add(Me._Label19_2)
        Me._cap_2.Controls.Add(Me._Label1_2)
        Me._cap_2.Controls.Add(Me._Label4_2)
        Me._cap_2.Controls.Add(Me._Label5_2)
        Me._cap_2.Controls.Add(Me._Label9_2)
        Me._cap_2.Controls.Add(Me._Label3_2)
        Me._cap_2.Controls.Add(Me._Label6_2)
        Me._cap_2.Controls.Add(Me._Label8_2)
        Me._cap_2.Controls.Add(Me._Label7_2)
        Me._cap_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cap.SetIndex(Me._cap_2, CType(2, Short))
        Me._cap_2.Location = New System.Drawing.Point(615, 50)
        Me._cap_2.Name = "_cap_2"
        Me._cap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cap_2.Size = New System.Drawing.Size(300, 345)
        Me._cap_2.TabIndex = 27
        Me._cap_2.TabStop = False
        Me._cap_2.Text = "キャプチャ画面"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(210, 84)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 30)
        Me.Button3.TabIndex = 208
        Me.Button3.Text = "再生"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox3.Location = New System.Drawing.Point(200, 60)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox3.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox3.TabIndex = 207
        Me.CheckBox3.Text = "録画"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        '_HScroll3_2
        '
        Me._HScroll3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll3.SetIndex(Me._HScroll3_2, CType(2, Short))
        Me._HScroll3_2.LargeChange = 1
        Me._HScroll3_2.Location = New System.Drawing.Point(195, 325)
        Me._HScroll3_2.Maximum = 20
        Me._HScroll3_2.Name = "_HScroll3_2"
        Me._HScroll3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll3_2.Size = New System.Drawing.Size(70, 15)
        Me._HScroll3_2.TabIndex = 148
        Me._HScroll3_2.TabStop = True
        Me._HScroll3_2.Value = 10
        '
        '_HScroll2_2
        '
        Me._HScroll2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll2.SetIndex(Me._HScroll2_2, CType(2, Short))
        Me._HScroll2_2.LargeChange = 1
        Me._HScroll2_2.Location = New System.Drawing.Point(110, 325)
        Me._HScroll2_2.Maximum = 20
        Me._HScroll2_2.Name = "_HScroll2_2"
        Me._HScroll2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll2_2.Size = New System.Drawing.Size(70, 15)
        Me._HScroll2_2.TabIndex = 143
        Me._HScroll2_2.TabStop = True
        Me._HScroll2_2.Value = 10
        '
        '_HScroll1_2
        '
        Me._HScroll1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll1.SetIndex(Me._HScroll1_2, CType(2, Short))
        Me._HScroll1_2.LargeChange = 1
        Me._HScroll1_2.Location = New System.Drawing.Point(30, 325)
        Me._HScroll1_2.Maximum = 20
        Me._HScroll1_2.Name = "_HScroll1_2"
        Me._HScroll1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll1_2.Size = New System.Drawing.Size(70, 15)
        Me._HScroll1_2.TabIndex = 138
        Me._HScroll1_2.TabStop = True
        Me._HScroll1_2.Value = 10
        '
        '_VScroll1_2
        '
        Me._VScroll1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.SetIndex(Me._VScroll1_2, CType(2, Short))
        Me._VScroll1_2.LargeChange = 1
        Me._VScroll1_2.Location = New System.Drawing.Point(280, 155)
        Me._VScroll1_2.Maximum = 20
        Me._VScroll1_2.Minimum = 1
        Me._VScroll1_2.Name = "_VScroll1_2"
        Me._VScroll1_2.Size = New System.Drawing.Size(15, 145)
        Me._VScroll1_2.TabIndex = 133
        Me._VScroll1_2.TabStop = True
        Me._VScroll1_2.Value = 20
        '
        '_VScroll2_2
        '
        Me._VScroll2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll2.SetIndex(Me._VScroll2_2, CType(2, Short))
        Me._VScroll2_2.LargeChange = 1
        Me._VScroll2_2.Location = New System.Drawing.Point(5, 155)
        Me._VScroll2_2.Maximum = 10
        Me._VScroll2_2.Minimum = 1
        Me._VScroll2_2.Name = "_VScroll2_2"
        Me._VScroll2_2.Size = New System.Drawing.Size(15, 145)
        Me._VScroll2_2.TabIndex = 128
        Me._VScroll2_2.TabStop = True
        Me._VScroll2_2.Value = 10
        '
        '_HScroll4_2
        '
        Me._HScroll4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll4.SetIndex(Me._HScroll4_2, CType(2, Short))
        Me._HScroll4_2.LargeChange = 1
        Me._HScroll4_2.Location = New System.Drawing.Point(60, 120)
        Me._HScroll4_2.Maximum = 36
        Me._HScroll4_2.Name = "_HScroll4_2"
        Me._HScroll4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll4_2.Size = New System.Drawing.Size(195, 15)
        Me._HScroll4_2.TabIndex = 118
        Me._HScroll4_2.TabStop = True
        Me._HScroll4_2.Value = 18
        '
        '_Check2_2
        '
        Me._Check2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_2, CType(2, Short))
        Me._Check2_2.Location = New System.Drawing.Point(245, 40)
        Me._Check2_2.Name = "_Check2_2"
        Me._Check2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_2.Size = New System.Drawing.Size(50, 20)
        Me._Check2_2.TabIndex = 113
        Me._Check2_2.Text = "色調"
        Me._Check2_2.UseVisualStyleBackColor = False
        '
        '_Check1_2
        '
        Me._Check1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_2, CType(2, Short))
        Me._Check1_2.Location = New System.Drawing.Point(200, 40)
        Me._Check1_2.Name = "_Check1_2"
        Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_2.Size = New System.Drawing.Size(50, 20)
        Me._Check1_2.TabIndex = 108
        Me._Check1_2.Text = "加工"
        Me._Check1_2.UseVisualStyleBackColor = False
        '
        '_Picture1_2
        '
        Me._Picture1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Picture1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_2, CType(2, Short))
        Me._Picture1_2.Location = New System.Drawing.Point(25, 155)
        Me._Picture1_2.Name = "_Picture1_2"
        Me._Picture1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_2.Size = New System.Drawing.Size(250, 150)
        Me._Picture1_2.TabIndex = 87
        Me._Picture1_2.TabStop = False
        '
        '_Text1_2
        '
        Me._Text1_2.AcceptsReturn = True
        Me._Text1_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
        Me._Text1_2.Location = New System.Drawing.Point(70, 55)
        Me._Text1_2.MaxLength = 0
        Me._Text1_2.Name = "_Text1_2"
        Me._Text1_2.ReadOnly = True
        Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_2.Size = New System.Drawing.Size(120, 19)
        Me._Text1_2.TabIndex = 31
        '
        '_Text5_2
        '
        Me._Text5_2.AcceptsReturn = True
        Me._Text5_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_2, CType(2, Short))
        Me._Text5_2.Location = New System.Drawing.Point(70, 15)
        Me._Text5_2.MaxLength = 0
        Me._Text5_2.Name = "_Text5_2"
        Me._Text5_2.ReadOnly = True
        Me._Text5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_2.Size = New System.Drawing.Size(17, 19)
        Me._Text5_2.TabIndex = 30
        '
        '_Text4_2
        '
        Me._Text4_2.AcceptsReturn = True
        Me._Text4_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_2, CType(2, Short))
        Me._Text4_2.Location = New System.Drawing.Point(90, 15)
        Me._Text4_2.MaxLength = 0
        Me._Text4_2.Name = "_Text4_2"
        Me._Text4_2.ReadOnly = True
        Me._Text4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_2.Size = New System.Drawing.Size(190, 19)
        Me._Text4_2.TabIndex = 29
        '
        '_Text2_2
        '
        Me._Text2_2.AcceptsReturn = True
        Me._Text2_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
        Me._Text2_2.Location = New System.Drawing.Point(70, 35)
        Me._Text2_2.MaxLength = 0
        Me._Text2_2.Name = "_Text2_2"
        Me._Text2_2.ReadOnly = True
        Me._Text2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_2.Size = New System.Drawing.Size(121, 19)
        Me._Text2_2.TabIndex = 28
        '
        '_Label15_2
        '
        Me._Label15_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
        Me._Label15_2.Location = New System.Drawing.Point(280, 310)
        Me._Label15_2.Name = "_Label15_2"
        Me._Label15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_2.Size = New System.Drawing.Size(20, 15)
        Me._Label15_2.TabIndex = 183
        Me._Label15_2.Text = "暗"
        '
        '_Label16_2
        '
        Me._Label16_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_2, CType(2, Short))
        Me._Label16_2.Location = New System.Drawing.Point(280, 135)
        Me._Label16_2.Name = "_Label16_2"
        Me._Label16_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_2.Size = New System.Drawing.Size(20, 15)
        Me._Label16_2.TabIndex = 178
        Me._Label16_2.Text = "明"
        '
        '_Label17_2
        '
        Me._Label17_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_2, CType(2, Short))
        Me._Label17_2.Location = New System.Drawing.Point(5, 310)
        Me._Label17_2.Name = "_Label17_2"
        Me._Label17_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_2.Size = New System.Drawing.Size(20, 15)
        Me._Label17_2.TabIndex = 173
        Me._Label17_2.Text = "小"
        '
        '_Label18_2
        '
        Me._Label18_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.SetIndex(Me._Label18_2, CType(2, Short))
        Me._Label18_2.Location = New System.Drawing.Point(5, 135)
        Me._Label18_2.Name = "_Label18_2"
        Me._Label18_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_2.Size = New System.Drawing.Size(20, 15)
        Me._Label18_2.TabIndex = 168
        Me._Label18_2.Text = "大"
        '
        '_Label14_2
        '
        Me._Label14_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_2, CType(2, Short))
        Me._Label14_2.Location = New System.Drawing.Point(199, 310)
        Me._Label14_2.Name = "_Label14_2"
        Me._Label14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_2.Size = New System.Drawing.Size(50, 15)
        Me._Label14_2.TabIndex = 163
        Me._Label14_2.Text = "BLUE"
        Me._Label14_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label13_2
        '
        Me._Label13_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_2, CType(2, Short))
        Me._Label13_2.Location = New System.Drawing.Point(115, 310)
        Me._Label13_2.Name = "_Label13_2"
        Me._Label13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_2.Size = New System.Drawing.Size(50, 15)
        Me._Label13_2.TabIndex = 158
        Me._Label13_2.Text = "GREEN"
        Me._Label13_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(37, 310)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(50, 15)
        Me._Label2_2.TabIndex = 153
        Me._Label2_2.Text = "RED"
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label19_2
        '
        Me._Label19_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_2, CType(2, Short))
        Me._Label19_2.Location = New System.Drawing.Point(115, 135)
        Me._Label19_2.Name = "_Label19_2"
        Me._Label19_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_2.Size = New System.Drawing.Size(90, 15)
        Me._Label19_2.TabIndex = 123
        Me._Label19_2.Text = "-180    0    180"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(8, 55)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(55, 19)
        Me._Label1_2.TabIndex = 39
        Me._Label1_2.Text = "取込中"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(8, 75)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(55, 19)
        Me._Label4_2.TabIndex = 38
        Me._Label4_2.Text = "形式"
        Me._Label4_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label5_2
        '
        Me._Label5_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label5_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
        Me._Label5_2.Location = New System.Drawing.Point(70, 75)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_2.Size = New System.Drawing.Size(73, 19)
        Me._Label5_2.TabIndex = 37
        Me._Label5_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label9_2
        '
        Me._Label9_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label9_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.SetIndex(Me._Label9_2, CType(2, Short))
        Me._Label9_2.Location = New System.Drawing.Point(150, 75)
        Me._Label9_2.Name = "_Label9_2"
        Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_2.Size = New System.Drawing.Size(40, 19)
        Me._Label9_2.TabIndex = 36
        Me._Label9_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(8, 95)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(55, 19)
        Me._Label3_2.TabIndex = 35
        Me._Label3_2.Text = "Size"
        Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label6_2
        '
        Me._Label6_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label6_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.SetIndex(Me._Label6_2, CType(2, Short))
        Me._Label6_2.Location = New System.Drawing.Point(70, 95)
        Me._Label6_2.Name = "_Label6_2"
        Me._Label6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_2.Size = New System.Drawing.Size(120, 19)
        Me._Label6_2.TabIndex = 34
        Me._Label6_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label8_2
        '
        Me._Label8_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label8_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.SetIndex(Me._Label8_2, CType(2, Short))
        Me._Label8_2.Location = New System.Drawing.Point(8, 15)
        Me._Label8_2.Name = "_Label8_2"
        Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_2.Size = New System.Drawing.Size(55, 19)
        Me._Label8_2.TabIndex = 33
        Me._Label8_2.Text = "カメラ"
        Me._Label8_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label7_2
        '
        Me._Label7_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label7_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Location = New System.Drawing.Point(8, 35)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_2.Size = New System.Drawing.Size(55, 19)
        Me._Label7_2.TabIndex = 32
        Me._Label7_2.Text = "書込先"
        Me._Label7_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_cap_1
        '
        Me._cap_1.BackColor = System.Drawing.SystemColors.Control
        Me._cap_1.Controls.Add(Me.Button2)
        Me._cap_1.Controls.Add(Me.CheckBox2)
        Me._cap_1.Controls.Add(Me._HScroll3_1)
        Me._cap_1.Controls.Add(Me._HScroll2_1)
        Me._cap_1.Controls.Add(Me._HScroll1_1)
        Me._cap_1.Controls.Add(Me._VScroll1_1)
        Me._cap_1.Controls.Add(Me._VScroll2_1)
        Me._cap_1.Controls.Add(Me._HScroll4_1)
        Me._cap_1.Controls.Add(Me._Check2_1)
        Me._cap_1.Controls.Add(Me._Check1_1)
        Me._cap_1.Controls.Add(Me._Picture1_1)
        Me._cap_1.Controls.Add(Me._Text1_1)
        Me._cap_1.Controls.Add(Me._Text5_1)
        Me._cap_1.Controls.Add(Me._Text4_1)
        Me._cap_1.Controls.Add(Me._Text2_1)
        Me._cap_1.Controls.Add(Me._Label15_1)
        Me._cap_1.Controls.Add(Me._Label16_1)
        Me._cap_1.Controls.Add(Me._Label17_1)
        Me._cap_1.Controls.Add(Me._Label18_1)
        Me._cap_1.Controls.Add(Me._Label14_1)
        Me._cap_1.Controls.Add(Me._Label13_1)
        Me._cap_1.Controls.Add(Me._Label2_1)
        Me._cap_1.Controls.Add(Me._Label19_1)
        Me._cap_1.Controls.Add(Me._Label8_1)
        Me._cap_1.Controls.Add(Me._Label1_1)
        Me._cap_1.Controls.Add(Me._Label4_1)
        Me._cap_1.Controls.Add(Me._Label5_1)
        Me._cap_1.Controls.Add(Me._Label9_1)
        Me._cap_1.Controls.Add(Me._Label3_1)
        Me._cap_1.Controls.Add(Me._Label6_1)
        Me._cap_1.Controls.Add(Me._Label7_1)
        Me._cap_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cap.SetIndex(Me._cap_1, CType(1, Short))
        Me._cap_1.Location = New System.Drawing.Point(310, 50)
        Me._cap_1.Name = "_cap_1"
        Me._cap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cap_1.Size = New System.Drawing.Size(300, 345)
        Me._cap_1.TabIndex = 15
        Me._cap_1.TabStop = False
        Me._cap_1.Text = "キャプチャ画面"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(210, 84)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 30)
        Me.Button2.TabIndex = 208
        Me.Button2.Text = "再生"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(200, 60)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox2.TabIndex = 207
        Me.CheckBox2.Text = "録画"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        '_HScroll3_1
        '
        Me._HScroll3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll3.SetIndex(Me._HScroll3_1, CType(1, Short))
        Me._HScroll3_1.LargeChange = 1
        Me._HScroll3_1.Location = New System.Drawing.Point(195, 325)
        Me._HScroll3_1.Maximum = 20
        Me._HScroll3_1.Name = "_HScroll3_1"
        Me._HScroll3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll3_1.Size = New System.Drawing.Size(70, 15)
        Me._HScroll3_1.TabIndex = 147
        Me._HScroll3_1.TabStop = True
        Me._HScroll3_1.Value = 10
        '
        '_HScroll2_1
        '
        Me._HScroll2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll2.SetIndex(Me._HScroll2_1, CType(1, Short))
        Me._HScroll2_1.LargeChange = 1
        Me._HScroll2_1.Location = New System.Drawing.Point(110, 325)
        Me._HScroll2_1.Maximum = 20
        Me._HScroll2_1.Name = "_HScroll2_1"
        Me._HScroll2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll2_1.Size = New System.Drawing.Size(70, 15)
        Me._HScroll2_1.TabIndex = 142
        Me._HScroll2_1.TabStop = True
        Me._HScroll2_1.Value = 10
        '
        '_HScroll1_1
        '
        Me._HScroll1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll1.SetIndex(Me._HScroll1_1, CType(1, Short))
        Me._HScroll1_1.LargeChange = 1
        Me._HScroll1_1.Location = New System.Drawing.Point(30, 325)
        Me._HScroll1_1.Maximum = 20
        Me._HScroll1_1.Name = "_HScroll1_1"
        Me._HScroll1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll1_1.Size = New System.Drawing.Size(70, 15)
        Me._HScroll1_1.TabIndex = 137
        Me._HScroll1_1.TabStop = True
        Me._HScroll1_1.Value = 10
        '
        '_VScroll1_1
        '
        Me._VScroll1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.SetIndex(Me._VScroll1_1, CType(1, Short))
        Me._VScroll1_1.LargeChange = 1
        Me._VScroll1_1.Location = New System.Drawing.Point(280, 155)
        Me._VScroll1_1.Maximum = 20
        Me._VScroll1_1.Minimum = 1
        Me._VScroll1_1.Name = "_VScroll1_1"
        Me._VScroll1_1.Size = New System.Drawing.Size(15, 145)
        Me._VScroll1_1.TabIndex = 132
        Me._VScroll1_1.TabStop = True
        Me._VScroll1_1.Value = 20
        '
        '_VScroll2_1
        '
        Me._VScroll2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll2.SetIndex(Me._VScroll2_1, CType(1, Short))
        Me._VScroll2_1.LargeChange = 1
        Me._VScroll2_1.Location = New System.Drawing.Point(5, 155)
        Me._VScroll2_1.Maximum = 10
        Me._VScroll2_1.Minimum = 1
        Me._VScroll2_1.Name = "_VScroll2_1"
        Me._VScroll2_1.Size = New System.Drawing.Size(15, 145)
        Me._VScroll2_1.TabIndex = 127
        Me._VScroll2_1.TabStop = True
        Me._VScroll2_1.Value = 10
        '
        '_HScroll4_1
        '
        Me._HScroll4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll4.SetIndex(Me._HScroll4_1, CType(1, Short))
        Me._HScroll4_1.LargeChange = 1
        Me._HScroll4_1.Location = New System.Drawing.Point(60, 120)
        Me._HScroll4_1.Maximum = 36
        Me._HScroll4_1.Name = "_HScroll4_1"
        Me._HScroll4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll4_1.Size = New System.Drawing.Size(195, 15)
        Me._HScroll4_1.TabIndex = 117
        Me._HScroll4_1.TabStop = True
        Me._HScroll4_1.Value = 18
        '
        '_Check2_1
        '
        Me._Check2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_1, CType(1, Short))
        Me._Check2_1.Location = New System.Drawing.Point(245, 40)
        Me._Check2_1.Name = "_Check2_1"
        Me._Check2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_1.Size = New System.Drawing.Size(50, 20)
        Me._Check2_1.TabIndex = 112
        Me._Check2_1.Text = "色調"
        Me._Check2_1.UseVisualStyleBackColor = False
        '
        '_Check1_1
        '
        Me._Check1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_1, CType(1, Short))
        Me._Check1_1.Location = New System.Drawing.Point(200, 40)
        Me._Check1_1.Name = "_Check1_1"
        Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_1.Size = New System.Drawing.Size(50, 20)
        Me._Check1_1.TabIndex = 107
        Me._Check1_1.Text = "加工"
        Me._Check1_1.UseVisualStyleBackColor = False
        '
        '_Picture1_1
        '
        Me._Picture1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Picture1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_1, CType(1, Short))
        Me._Picture1_1.Location = New System.Drawing.Point(25, 155)
        Me._Picture1_1.Name = "_Picture1_1"
        Me._Picture1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_1.Size = New System.Drawing.Size(250, 150)
        Me._Picture1_1.TabIndex = 86
        Me._Picture1_1.TabStop = False
        '
        '_Text1_1
        '
        Me._Text1_1.AcceptsReturn = True
        Me._Text1_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
        Me._Text1_1.Location = New System.Drawing.Point(70, 55)
        Me._Text1_1.MaxLength = 0
        Me._Text1_1.Name = "_Text1_1"
        Me._Text1_1.ReadOnly = True
        Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_1.Size = New System.Drawing.Size(120, 19)
        Me._Text1_1.TabIndex = 19
        '
        '_Text5_1
        '
        Me._Text5_1.AcceptsReturn = True
        Me._Text5_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_1, CType(1, Short))
        Me._Text5_1.Location = New System.Drawing.Point(70, 15)
        Me._Text5_1.MaxLength = 0
        Me._Text5_1.Name = "_Text5_1"
        Me._Text5_1.ReadOnly = True
        Me._Text5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_1.Size = New System.Drawing.Size(17, 19)
        Me._Text5_1.TabIndex = 18
        '
        '_Text4_1
        '
        Me._Text4_1.AcceptsReturn = True
        Me._Text4_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_1, CType(1, Short))
        Me._Text4_1.Location = New System.Drawing.Point(90, 15)
        Me._Text4_1.MaxLength = 0
        Me._Text4_1.Name = "_Text4_1"
        Me._Text4_1.ReadOnly = True
        Me._Text4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_1.Size = New System.Drawing.Size(190, 19)
        Me._Text4_1.TabIndex = 17
        '
        '_Text2_1
        '
        Me._Text2_1.AcceptsReturn = True
        Me._Text2_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
        Me._Text2_1.Location = New System.Drawing.Point(70, 35)
        Me._Text2_1.MaxLength = 0
        Me._Text2_1.Name = "_Text2_1"
        Me._Text2_1.ReadOnly = True
        Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_1.Size = New System.Drawing.Size(121, 19)
        Me._Text2_1.TabIndex = 16
        '
        '_Label15_1
        '
        Me._Label15_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
        Me._Label15_1.Location = New System.Drawing.Point(280, 310)
        Me._Label15_1.Name = "_Label15_1"
        Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_1.Size = New System.Drawing.Size(20, 15)
        Me._Label15_1.TabIndex = 182
        Me._Label15_1.Text = "暗"
        '
        '_Label16_1
        '
        Me._Label16_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_1, CType(1, Short))
        Me._Label16_1.Location = New System.Drawing.Point(280, 135)
        Me._Label16_1.Name = "_Label16_1"
        Me._Label16_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_1.Size = New System.Drawing.Size(20, 15)
        Me._Label16_1.TabIndex = 177
        Me._Label16_1.Text = "明"
        '
        '_Label17_1
        '
        Me._Label17_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_1, CType(1, Short))
        Me._Label17_1.Location = New System.Drawing.Point(5, 310)
        Me._Label17_1.Name = "_Label17_1"
        Me._Label17_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_1.Size = New System.Drawing.Size(20, 15)
        Me._Label17_1.TabIndex = 172
        Me._Label17_1.Text = "小"
        '
        '_Label18_1
        '
        Me._Label18_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.SetIndex(Me._Label18_1, CType(1, Short))
        Me._Label18_1.Location = New System.Drawing.Point(5, 135)
        Me._Label18_1.Name = "_Label18_1"
        Me._Label18_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_1.Size = New System.Drawing.Size(20, 15)
        Me._Label18_1.TabIndex = 167
        Me._Label18_1.Text = "大"
        '
        '_Label14_1
        '
        Me._Label14_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
        Me._Label14_1.Location = New System.Drawing.Point(199, 310)
        Me._Label14_1.Name = "_Label14_1"
        Me._Label14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_1.Size = New System.Drawing.Size(50, 15)
        Me._Label14_1.TabIndex = 162
        Me._Label14_1.Text = "BLUE"
        Me._Label14_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label13_1
        '
        Me._Label13_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_1, CType(1, Short))
        Me._Label13_1.Location = New System.Drawing.Point(115, 310)
        Me._Label13_1.Name = "_Label13_1"
        Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_1.Size = New System.Drawing.Size(50, 15)
        Me._Label13_1.TabIndex = 157
        Me._Label13_1.Text = "GREEN"
        Me._Label13_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(37, 310)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(50, 15)
        Me._Label2_1.TabIndex = 152
        Me._Label2_1.Text = "RED"
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label19_1
        '
        Me._Label19_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_1, CType(1, Short))
        Me._Label19_1.Location = New System.Drawing.Point(115, 135)
        Me._Label19_1.Name = "_Label19_1"
        Me._Label19_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_1.Size = New System.Drawing.Size(90, 15)
        Me._Label19_1.TabIndex = 122
        Me._Label19_1.Text = "-180    0    180"
        '
        '_Label8_1
        '
        Me._Label8_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label8_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.SetIndex(Me._Label8_1, CType(1, Short))
        Me._Label8_1.Location = New System.Drawing.Point(8, 15)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(55, 19)
        Me._Label8_1.TabIndex = 79
        Me._Label8_1.Text = "カメラ"
        Me._Label8_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(8, 55)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(55, 19)
        Me._Label1_1.TabIndex = 26
        Me._Label1_1.Text = "取込中"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(8, 75)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(55, 19)
        Me._Label4_1.TabIndex = 25
        Me._Label4_1.Text = "形式"
        Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label5_1
        '
        Me._Label5_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label5_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.SetIndex(Me._Label5_1, CType(1, Short))
        Me._Label5_1.Location = New System.Drawing.Point(70, 75)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_1.Size = New System.Drawing.Size(73, 19)
        Me._Label5_1.TabIndex = 24
        Me._Label5_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label9_1
        '
        Me._Label9_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label9_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.SetIndex(Me._Label9_1, CType(1, Short))
        Me._Label9_1.Location = New System.Drawing.Point(150, 75)
        Me._Label9_1.Name = "_Label9_1"
        Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_1.Size = New System.Drawing.Size(40, 19)
        Me._Label9_1.TabIndex = 23
        Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(8, 95)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(55, 19)
        Me._Label3_1.TabIndex = 22
        Me._Label3_1.Text = "Size"
        Me._Label3_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label6_1
        '
        Me._Label6_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label6_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.SetIndex(Me._Label6_1, CType(1, Short))
        Me._Label6_1.Location = New System.Drawing.Point(70, 95)
        Me._Label6_1.Name = "_Label6_1"
        Me._Label6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_1.Size = New System.Drawing.Size(120, 19)
        Me._Label6_1.TabIndex = 21
        Me._Label6_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label7_1
        '
        Me._Label7_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label7_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        Me._Label7_1.Location = New System.Drawing.Point(8, 35)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_1.Size = New System.Drawing.Size(55, 19)
        Me._Label7_1.TabIndex = 20
        Me._Label7_1.Text = "書込先"
        Me._Label7_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_cap_0
        '
        Me._cap_0.BackColor = System.Drawing.SystemColors.Control
        Me._cap_0.Controls.Add(Me.CheckBox1)
        Me._cap_0.Controls.Add(Me.Button1)
        Me._cap_0.Controls.Add(Me._Check2_0)
        Me._cap_0.Controls.Add(Me._HScroll4_0)
        Me._cap_0.Controls.Add(Me._VScroll2_0)
        Me._cap_0.Controls.Add(Me._Check1_0)
        Me._cap_0.Controls.Add(Me._HScroll3_0)
        Me._cap_0.Controls.Add(Me._HScroll2_0)
        Me._cap_0.Controls.Add(Me._HScroll1_0)
        Me._cap_0.Controls.Add(Me._VScroll1_0)
        Me._cap_0.Controls.Add(Me._Picture1_0)
        Me._cap_0.Controls.Add(Me._Text2_0)
        Me._cap_0.Controls.Add(Me._Text4_0)
        Me._cap_0.Controls.Add(Me._Text5_0)
        Me._cap_0.Controls.Add(Me._Text1_0)
        Me._cap_0.Controls.Add(Me._Label19_0)
        Me._cap_0.Controls.Add(Me._Label18_0)
        Me._cap_0.Controls.Add(Me._Label17_0)
        Me._cap_0.Controls.Add(Me._Label16_0)
        Me._cap_0.Controls.Add(Me._Label15_0)
        Me._cap_0.Controls.Add(Me._Label14_0)
        Me._cap_0.Controls.Add(Me._Label13_0)
        Me._cap_0.Controls.Add(Me._Label2_0)
        Me._cap_0.Controls.Add(Me._Label7_0)
        Me._cap_0.Controls.Add(Me._Label8_0)
        Me._cap_0.Controls.Add(Me._Label6_0)
        Me._cap_0.Controls.Add(Me._Label3_0)
        Me._cap_0.Controls.Add(Me._Label9_0)
        Me._cap_0.Controls.Add(Me._Label5_0)
        Me._cap_0.Controls.Add(Me._Label4_0)
        Me._cap_0.Controls.Add(Me._Label1_0)
        Me._cap_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cap.SetIndex(Me._cap_0, CType(0, Short))
        Me._cap_0.Location = New System.Drawing.Point(5, 50)
        Me._cap_0.Name = "_cap_0"
        Me._cap_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cap_0.Size = New System.Drawing.Size(300, 345)
        Me._cap_0.TabIndex = 2
        Me._cap_0.TabStop = False
        Me._cap_0.Text = "キャプチャ画面"
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(200, 60)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(50, 20)
        Me.CheckBox1.TabIndex = 206
        Me.CheckBox1.Text = "録画"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(210, 84)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 30)
        Me.Button1.TabIndex = 205
        Me.Button1.Text = "再生"
        Me.Button1.UseVisualStyleBackColor = True
        '
        '_Check2_0
        '
        Me._Check2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.SetIndex(Me._Check2_0, CType(0, Short))
        Me._Check2_0.Location = New System.Drawing.Point(245, 40)
        Me._Check2_0.Name = "_Check2_0"
        Me._Check2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check2_0.Size = New System.Drawing.Size(50, 20)
        Me._Check2_0.TabIndex = 98
        Me._Check2_0.Text = "色調"
        Me._Check2_0.UseVisualStyleBackColor = False
        '
        '_HScroll4_0
        '
        Me._HScroll4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll4.SetIndex(Me._HScroll4_0, CType(0, Short))
        Me._HScroll4_0.LargeChange = 1
        Me._HScroll4_0.Location = New System.Drawing.Point(60, 120)
        Me._HScroll4_0.Maximum = 36
        Me._HScroll4_0.Name = "_HScroll4_0"
        Me._HScroll4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll4_0.Size = New System.Drawing.Size(195, 15)
        Me._HScroll4_0.TabIndex = 97
        Me._HScroll4_0.TabStop = True
        Me._HScroll4_0.Value = 18
        '
        '_VScroll2_0
        '
        Me._VScroll2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll2.SetIndex(Me._VScroll2_0, CType(0, Short))
        Me._VScroll2_0.LargeChange = 1
        Me._VScroll2_0.Location = New System.Drawing.Point(5, 155)
        Me._VScroll2_0.Maximum = 10
        Me._VScroll2_0.Minimum = 1
        Me._VScroll2_0.Name = "_VScroll2_0"
        Me._VScroll2_0.Size = New System.Drawing.Size(15, 145)
        Me._VScroll2_0.TabIndex = 96
        Me._VScroll2_0.TabStop = True
        Me._VScroll2_0.Value = 10
        '
        '_Check1_0
        '
        Me._Check1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_0, CType(0, Short))
        Me._Check1_0.Location = New System.Drawing.Point(200, 40)
        Me._Check1_0.Name = "_Check1_0"
        Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_0.Size = New System.Drawing.Size(50, 20)
        Me._Check1_0.TabIndex = 95
        Me._Check1_0.Text = "加工"
        Me._Check1_0.UseVisualStyleBackColor = False
        '
        '_HScroll3_0
        '
        Me._HScroll3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll3.SetIndex(Me._HScroll3_0, CType(0, Short))
        Me._HScroll3_0.LargeChange = 1
        Me._HScroll3_0.Location = New System.Drawing.Point(195, 325)
        Me._HScroll3_0.Maximum = 20
        Me._HScroll3_0.Name = "_HScroll3_0"
        Me._HScroll3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll3_0.Size = New System.Drawing.Size(70, 15)
        Me._HScroll3_0.TabIndex = 94
        Me._HScroll3_0.TabStop = True
        Me._HScroll3_0.Value = 10
        '
        '_HScroll2_0
        '
        Me._HScroll2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll2.SetIndex(Me._HScroll2_0, CType(0, Short))
        Me._HScroll2_0.LargeChange = 1
        Me._HScroll2_0.Location = New System.Drawing.Point(110, 325)
        Me._HScroll2_0.Maximum = 20
        Me._HScroll2_0.Name = "_HScroll2_0"
        Me._HScroll2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll2_0.Size = New System.Drawing.Size(70, 15)
        Me._HScroll2_0.TabIndex = 93
        Me._HScroll2_0.TabStop = True
        Me._HScroll2_0.Value = 10
        '
        '_HScroll1_0
        '
        Me._HScroll1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.HScroll1.SetIndex(Me._HScroll1_0, CType(0, Short))
        Me._HScroll1_0.LargeChange = 1
        Me._HScroll1_0.Location = New System.Drawing.Point(30, 325)
        Me._HScroll1_0.Maximum = 20
        Me._HScroll1_0.Name = "_HScroll1_0"
        Me._HScroll1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HScroll1_0.Size = New System.Drawing.Size(70, 15)
        Me._HScroll1_0.TabIndex = 92
        Me._HScroll1_0.TabStop = True
        Me._HScroll1_0.Value = 10
        '
        '_VScroll1_0
        '
        Me._VScroll1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.SetIndex(Me._VScroll1_0, CType(0, Short))
        Me._VScroll1_0.LargeChange = 1
        Me._VScroll1_0.Location = New System.Drawing.Point(280, 155)
        Me._VScroll1_0.Maximum = 20
        Me._VScroll1_0.Minimum = 1
        Me._VScroll1_0.Name = "_VScroll1_0"
        Me._VScroll1_0.Size = New System.Drawing.Size(15, 145)
        Me._VScroll1_0.TabIndex = 91
        Me._VScroll1_0.TabStop = True
        Me._VScroll1_0.Value = 1
        '
        '_Picture1_0
        '
        Me._Picture1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Picture1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Picture1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Picture1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.SetIndex(Me._Picture1_0, CType(0, Short))
        Me._Picture1_0.Location = New System.Drawing.Point(25, 155)
        Me._Picture1_0.Name = "_Picture1_0"
        Me._Picture1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Picture1_0.Size = New System.Drawing.Size(250, 150)
        Me._Picture1_0.TabIndex = 85
        Me._Picture1_0.TabStop = False
        Me._Picture1_0.Visible = False
        '
        '_Text2_0
        '
        Me._Text2_0.AcceptsReturn = True
        Me._Text2_0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text2_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.SetIndex(Me._Text2_0, CType(0, Short))
        Me._Text2_0.Location = New System.Drawing.Point(70, 35)
        Me._Text2_0.MaxLength = 0
        Me._Text2_0.Name = "_Text2_0"
        Me._Text2_0.ReadOnly = True
        Me._Text2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_0.Size = New System.Drawing.Size(120, 19)
        Me._Text2_0.TabIndex = 14
        '
        '_Text4_0
        '
        Me._Text4_0.AcceptsReturn = True
        Me._Text4_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text4_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text4_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.SetIndex(Me._Text4_0, CType(0, Short))
        Me._Text4_0.Location = New System.Drawing.Point(90, 15)
        Me._Text4_0.MaxLength = 0
        Me._Text4_0.Name = "_Text4_0"
        Me._Text4_0.ReadOnly = True
        Me._Text4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text4_0.Size = New System.Drawing.Size(190, 19)
        Me._Text4_0.TabIndex = 12
        '
        '_Text5_0
        '
        Me._Text5_0.AcceptsReturn = True
        Me._Text5_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.SetIndex(Me._Text5_0, CType(0, Short))
        Me._Text5_0.Location = New System.Drawing.Point(70, 15)
        Me._Text5_0.MaxLength = 0
        Me._Text5_0.Name = "_Text5_0"
        Me._Text5_0.ReadOnly = True
        Me._Text5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_0.Size = New System.Drawing.Size(17, 19)
        Me._Text5_0.TabIndex = 11
        '
        '_Text1_0
        '
        Me._Text1_0.AcceptsReturn = True
        Me._Text1_0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Text1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
        Me._Text1_0.Location = New System.Drawing.Point(70, 55)
        Me._Text1_0.MaxLength = 0
        Me._Text1_0.Name = "_Text1_0"
        Me._Text1_0.ReadOnly = True
        Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text1_0.Size = New System.Drawing.Size(120, 19)
        Me._Text1_0.TabIndex = 10
        '
        '_Label19_0
        '
        Me._Label19_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label19_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label19_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.SetIndex(Me._Label19_0, CType(0, Short))
        Me._Label19_0.Location = New System.Drawing.Point(115, 135)
        Me._Label19_0.Name = "_Label19_0"
        Me._Label19_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label19_0.Size = New System.Drawing.Size(90, 15)
        Me._Label19_0.TabIndex = 106
        Me._Label19_0.Text = "-180    0    180"
        '
        '_Label18_0
        '
        Me._Label18_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label18_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.SetIndex(Me._Label18_0, CType(0, Short))
        Me._Label18_0.Location = New System.Drawing.Point(5, 135)
        Me._Label18_0.Name = "_Label18_0"
        Me._Label18_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_0.Size = New System.Drawing.Size(20, 15)
        Me._Label18_0.TabIndex = 105
        Me._Label18_0.Text = "大"
        '
        '_Label17_0
        '
        Me._Label17_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_0, CType(0, Short))
        Me._Label17_0.Location = New System.Drawing.Point(5, 310)
        Me._Label17_0.Name = "_Label17_0"
        Me._Label17_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_0.Size = New System.Drawing.Size(20, 15)
        Me._Label17_0.TabIndex = 104
        Me._Label17_0.Text = "小"
        '
        '_Label16_0
        '
        Me._Label16_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label16_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label16_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.SetIndex(Me._Label16_0, CType(0, Short))
        Me._Label16_0.Location = New System.Drawing.Point(280, 135)
        Me._Label16_0.Name = "_Label16_0"
        Me._Label16_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label16_0.Size = New System.Drawing.Size(20, 15)
        Me._Label16_0.TabIndex = 103
        Me._Label16_0.Text = "明"
        '
        '_Label15_0
        '
        Me._Label15_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
        Me._Label15_0.Location = New System.Drawing.Point(280, 310)
        Me._Label15_0.Name = "_Label15_0"
        Me._Label15_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_0.Size = New System.Drawing.Size(20, 15)
        Me._Label15_0.TabIndex = 102
        Me._Label15_0.Text = "暗"
        '
        '_Label14_0
        '
        Me._Label14_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
        Me._Label14_0.Location = New System.Drawing.Point(199, 310)
        Me._Label14_0.Name = "_Label14_0"
        Me._Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_0.Size = New System.Drawing.Size(50, 15)
        Me._Label14_0.TabIndex = 101
        Me._Label14_0.Text = "BLUE"
        Me._Label14_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label13_0
        '
        Me._Label13_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
        Me._Label13_0.Location = New System.Drawing.Point(115, 310)
        Me._Label13_0.Name = "_Label13_0"
        Me._Label13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_0.Size = New System.Drawing.Size(50, 15)
        Me._Label13_0.TabIndex = 100
        Me._Label13_0.Text = "GREEN"
        Me._Label13_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(37, 310)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(50, 15)
        Me._Label2_0.TabIndex = 99
        Me._Label2_0.Text = "RED"
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label7_0
        '
        Me._Label7_0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label7_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        Me._Label7_0.Location = New System.Drawing.Point(8, 35)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(55, 19)
        Me._Label7_0.TabIndex = 13
        Me._Label7_0.Text = "書込先"
        Me._Label7_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label8_0
        '
        Me._Label8_0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label8_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.SetIndex(Me._Label8_0, CType(0, Short))
        Me._Label8_0.Location = New System.Drawing.Point(8, 15)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_0.Size = New System.Drawing.Size(55, 19)
        Me._Label8_0.TabIndex = 9
        Me._Label8_0.Text = "カメラ"
        Me._Label8_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label6_0
        '
        Me._Label6_0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label6_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label6_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.SetIndex(Me._Label6_0, CType(0, Short))
        Me._Label6_0.Location = New System.Drawing.Point(70, 95)
        Me._Label6_0.Name = "_Label6_0"
        Me._Label6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label6_0.Size = New System.Drawing.Size(120, 19)
        Me._Label6_0.TabIndex = 8
        Me._Label6_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label3_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(8, 95)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(55, 19)
        Me._Label3_0.TabIndex = 7
        Me._Label3_0.Text = "Size"
        Me._Label3_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label9_0
        '
        Me._Label9_0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label9_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
        Me._Label9_0.Location = New System.Drawing.Point(150, 75)
        Me._Label9_0.Name = "_Label9_0"
        Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_0.Size = New System.Drawing.Size(40, 19)
        Me._Label9_0.TabIndex = 6
        Me._Label9_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label5_0
        '
        Me._Label5_0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label5_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.SetIndex(Me._Label5_0, CType(0, Short))
        Me._Label5_0.Location = New System.Drawing.Point(70, 75)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_0.Size = New System.Drawing.Size(73, 19)
        Me._Label5_0.TabIndex = 5
        Me._Label5_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label4_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(8, 75)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(55, 19)
        Me._Label4_0.TabIndex = 4
        Me._Label4_0.Text = "形式"
        Me._Label4_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(8, 55)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(55, 19)
        Me._Label1_0.TabIndex = 3
        Me._Label1_0.Text = "取込中"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(416, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 16)
        Me.Label28.TabIndex = 107
        Me.Label28.Text = "cap2"
        Me.Label28.Visible = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(56, 8)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(49, 27)
        Me.Command1.TabIndex = 0
        Me.Command1.Text = "停止"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(150, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(45, 20)
        Me.Label12.TabIndex = 84
        Me.Label12.Text = "Safe"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(150, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(45, 20)
        Me.Label11.TabIndex = 83
        Me.Label11.Text = "Normal"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuext, Me.menuhlpe, Me.Ver})
        '
        'menuext
        '
        Me.menuext.Index = 0
        Me.menuext.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuret})
        Me.menuext.Text = "終了"
        '
        'menuret
        '
        Me.menuret.Index = 0
        Me.menuret.Text = "戻る"
        '
        'menuhlpe
        '
        Me.menuhlpe.Index = 1
        Me.menuhlpe.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuhdisp})
        Me.menuhlpe.Text = "ＨＥＬＰ"
        '
        'menuhdisp
        '
        Me.menuhdisp.Index = 0
        Me.menuhdisp.Text = "HELP表示"
        '
        'Ver
        '
        Me.Ver.Index = 2
        Me.Ver.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Verdisp})
        Me.Ver.Text = "Version"
        '
        'Verdisp
        '
        Me.Verdisp.Index = 0
        Me.Verdisp.Text = "Version表示"
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(448, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 16)
        Me.Label20.TabIndex = 196
        Me.Label20.Text = "cnv"
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(488, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 16)
        Me.Label21.TabIndex = 197
        Me.Label21.Text = "d1"
        Me.Label21.Visible = False
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(512, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 16)
        Me.Label22.TabIndex = 198
        Me.Label22.Text = "d2"
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(536, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 16)
        Me.Label23.TabIndex = 199
        Me.Label23.Text = "d3"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(560, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 16)
        Me.Label24.TabIndex = 200
        Me.Label24.Text = "d4"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(584, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 16)
        Me.Label25.TabIndex = 201
        Me.Label25.Text = "d5"
        Me.Label25.Visible = False
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(608, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 16)
        Me.Label26.TabIndex = 202
        Me.Label26.Text = "d6"
        Me.Label26.Visible = False
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(376, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 16)
        Me.Label27.TabIndex = 203
        Me.Label27.Text = "cap1"
        Me.Label27.Visible = False
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(104, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 24)
        Me.Label29.TabIndex = 204
        Me.Label29.Visible = False
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(921, 809)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Command4)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me._cap_5)
        Me.Controls.Add(Me._cap_4)
        Me.Controls.Add(Me._cap_3)
        Me.Controls.Add(Me._cap_2)
        Me.Controls.Add(Me._cap_1)
        Me.Controls.Add(Me._cap_0)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label28)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(73, 49)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "WEBカメラCapture版  Ver 5.0  .NET版"
        Me._cap_5.ResumeLayout(False)
        Me._cap_5.PerformLayout()
        CType(Me._Picture1_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me._cap_4.ResumeLayout(False)
        Me._cap_4.PerformLayout()
        CType(Me._Picture1_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me._cap_3.ResumeLayout(False)
        Me._cap_3.PerformLayout()
        CType(Me._Picture1_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me._cap_2.ResumeLayout(False)
        Me._cap_2.PerformLayout()
        CType(Me._Picture1_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me._cap_1.ResumeLayout(False)
        Me._cap_1.PerformLayout()
        CType(Me._Picture1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me._cap_0.ResumeLayout(False)
        Me._cap_0.PerformLayout()
        CType(Me._Picture1_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HScroll2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HScroll3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HScroll4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VScroll2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
