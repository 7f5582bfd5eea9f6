Partial Friend Class Form2
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.Option4 = New System.Windows.Forms.RadioButton
		Me.Option3 = New System.Windows.Forms.RadioButton
		Me.Text6 = New System.Windows.Forms.TextBox
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.Option2 = New System.Windows.Forms.RadioButton
		Me.Option1 = New System.Windows.Forms.RadioButton
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Command4 = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Button1 = New System.Windows.Forms.Button
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Combo1 = New System.Windows.Forms.ComboBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.Button8 = New System.Windows.Forms.Button
		Me.Button7 = New System.Windows.Forms.Button
		Me.Button6 = New System.Windows.Forms.Button
		Me.Button5 = New System.Windows.Forms.Button
		Me.Button4 = New System.Windows.Forms.Button
		Me.Button3 = New System.Windows.Forms.Button
		Me.CheckBox8 = New System.Windows.Forms.CheckBox
		Me.CheckBox7 = New System.Windows.Forms.CheckBox
		Me.CheckBox6 = New System.Windows.Forms.CheckBox
		Me.CheckBox5 = New System.Windows.Forms.CheckBox
		Me.CheckBox4 = New System.Windows.Forms.CheckBox
		Me.CheckBox3 = New System.Windows.Forms.CheckBox
		Me._Command7_5 = New System.Windows.Forms.Button
		Me._Command7_4 = New System.Windows.Forms.Button
		Me._Command7_3 = New System.Windows.Forms.Button
		Me._Command7_2 = New System.Windows.Forms.Button
		Me._Command7_1 = New System.Windows.Forms.Button
		Me._Command7_0 = New System.Windows.Forms.Button
		Me._Check2_5 = New System.Windows.Forms.CheckBox
		Me._Check2_4 = New System.Windows.Forms.CheckBox
		Me._Check2_3 = New System.Windows.Forms.CheckBox
		Me._Check2_2 = New System.Windows.Forms.CheckBox
		Me._Check2_1 = New System.Windows.Forms.CheckBox
		Me._Check2_0 = New System.Windows.Forms.CheckBox
		Me._Combo5_5 = New System.Windows.Forms.ComboBox
		Me._Combo5_4 = New System.Windows.Forms.ComboBox
		Me._Combo5_3 = New System.Windows.Forms.ComboBox
		Me._Combo5_2 = New System.Windows.Forms.ComboBox
		Me._Combo5_1 = New System.Windows.Forms.ComboBox
		Me._Combo5_0 = New System.Windows.Forms.ComboBox
		Me._Combo4_5 = New System.Windows.Forms.ComboBox
		Me._Combo4_4 = New System.Windows.Forms.ComboBox
		Me._Combo4_3 = New System.Windows.Forms.ComboBox
		Me._Combo4_2 = New System.Windows.Forms.ComboBox
		Me._Combo4_1 = New System.Windows.Forms.ComboBox
		Me._Combo4_0 = New System.Windows.Forms.ComboBox
		Me._Check1_5 = New System.Windows.Forms.CheckBox
		Me._Check1_4 = New System.Windows.Forms.CheckBox
		Me._Check1_3 = New System.Windows.Forms.CheckBox
		Me._Check1_2 = New System.Windows.Forms.CheckBox
		Me._Check1_1 = New System.Windows.Forms.CheckBox
		Me._Check1_0 = New System.Windows.Forms.CheckBox
		Me._Command5_5 = New System.Windows.Forms.Button
		Me._Command5_4 = New System.Windows.Forms.Button
		Me._Command5_3 = New System.Windows.Forms.Button
		Me._Command5_2 = New System.Windows.Forms.Button
		Me._Command5_1 = New System.Windows.Forms.Button
		Me._Command5_0 = New System.Windows.Forms.Button
		Me._Combo2_5 = New System.Windows.Forms.ComboBox
		Me._Combo2_4 = New System.Windows.Forms.ComboBox
		Me._Combo2_3 = New System.Windows.Forms.ComboBox
		Me._Combo2_2 = New System.Windows.Forms.ComboBox
		Me._Combo2_1 = New System.Windows.Forms.ComboBox
		Me._Combo2_0 = New System.Windows.Forms.ComboBox
		Me._Text2_3 = New System.Windows.Forms.TextBox
		Me._Combo3_5 = New System.Windows.Forms.ComboBox
		Me._Combo3_4 = New System.Windows.Forms.ComboBox
		Me._Combo3_3 = New System.Windows.Forms.ComboBox
		Me._Combo3_2 = New System.Windows.Forms.ComboBox
		Me._Combo3_1 = New System.Windows.Forms.ComboBox
		Me._Combo3_0 = New System.Windows.Forms.ComboBox
		Me._Command1_5 = New System.Windows.Forms.Button
		Me._Command1_4 = New System.Windows.Forms.Button
		Me._Command1_3 = New System.Windows.Forms.Button
		Me._Command1_2 = New System.Windows.Forms.Button
		Me._Command1_1 = New System.Windows.Forms.Button
		Me._Command1_0 = New System.Windows.Forms.Button
		Me._Text2_5 = New System.Windows.Forms.TextBox
		Me._Text2_4 = New System.Windows.Forms.TextBox
		Me._Text2_2 = New System.Windows.Forms.TextBox
		Me._Text2_1 = New System.Windows.Forms.TextBox
		Me._Text2_0 = New System.Windows.Forms.TextBox
		Me._Text1_5 = New System.Windows.Forms.TextBox
		Me._Text1_4 = New System.Windows.Forms.TextBox
		Me._Text1_3 = New System.Windows.Forms.TextBox
		Me._Text1_2 = New System.Windows.Forms.TextBox
		Me._Text1_1 = New System.Windows.Forms.TextBox
		Me._Text1_0 = New System.Windows.Forms.TextBox
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Command6 = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Check2 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.Combo2 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Combo3 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Combo4 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Combo5 = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
		Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.Command5 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.Command7 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
		Me.FILE = New System.Windows.Forms.MenuItem
		Me.EXIT_Renamed = New System.Windows.Forms.MenuItem
		Me.option_Renamed = New System.Windows.Forms.MenuItem
		Me.HELP = New System.Windows.Forms.MenuItem
		Me.dirdel = New System.Windows.Forms.MenuItem
		Me.fback = New System.Windows.Forms.MenuItem
		Me.JPGQUALTY = New System.Windows.Forms.MenuItem
		Me.JPG90 = New System.Windows.Forms.MenuItem
		Me.JPG80 = New System.Windows.Forms.MenuItem
		Me.JPG70 = New System.Windows.Forms.MenuItem
		Me.JPG60 = New System.Windows.Forms.MenuItem
		Me.JPG50 = New System.Windows.Forms.MenuItem
		Me.JPG40 = New System.Windows.Forms.MenuItem
		Me.JPG30 = New System.Windows.Forms.MenuItem
		Me.JPG20 = New System.Windows.Forms.MenuItem
		Me.verdsp = New System.Windows.Forms.MenuItem
		Me.Verdisp = New System.Windows.Forms.MenuItem
		Me.Text7 = New System.Windows.Forms.TextBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.CheckBox2 = New System.Windows.Forms.CheckBox
		Me.CheckBox1 = New System.Windows.Forms.CheckBox
		Me.Button2 = New System.Windows.Forms.Button
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.RadioButton2 = New System.Windows.Forms.RadioButton
		Me.RadioButton1 = New System.Windows.Forms.RadioButton
		Me.Frame5.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.Frame2.SuspendLayout()
		CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Check2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Combo5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Command5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Command7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me.Option4)
		Me.Frame5.Controls.Add(Me.Option3)
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(712, 8)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(151, 40)
		Me.Frame5.TabIndex = 91
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "送信モード"
		'
		'Option4
		'
		Me.Option4.BackColor = System.Drawing.SystemColors.Control
		Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4.Location = New System.Drawing.Point(100, 15)
		Me.Option4.Name = "Option4"
		Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4.Size = New System.Drawing.Size(49, 16)
		Me.Option4.TabIndex = 93
		Me.Option4.Text = "JPG"
		Me.Option4.UseVisualStyleBackColor = False
		'
		'Option3
		'
		Me.Option3.BackColor = System.Drawing.SystemColors.Control
		Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3.Location = New System.Drawing.Point(20, 15)
		Me.Option3.Name = "Option3"
		Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3.Size = New System.Drawing.Size(57, 16)
		Me.Option3.TabIndex = 92
		Me.Option3.Text = "BMAP"
		Me.Option3.UseVisualStyleBackColor = False
		'
		'Text6
		'
		Me.Text6.AcceptsReturn = True
		Me.Text6.BackColor = System.Drawing.SystemColors.Window
		Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.Location = New System.Drawing.Point(73, 323)
		Me.Text6.MaxLength = 0
		Me.Text6.Name = "Text6"
		Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text6.Size = New System.Drawing.Size(48, 19)
		Me.Text6.TabIndex = 75
		Me.Text6.Text = "Text6"
		Me.Text6.Visible = False
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.Option2)
		Me.Frame4.Controls.Add(Me.Option1)
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(563, 7)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(144, 41)
		Me.Frame4.TabIndex = 66
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "SafeMode"
		'
		'Option2
		'
		Me.Option2.BackColor = System.Drawing.SystemColors.Control
		Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.Location = New System.Drawing.Point(72, 14)
		Me.Option2.Name = "Option2"
		Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option2.Size = New System.Drawing.Size(65, 18)
		Me.Option2.TabIndex = 68
		Me.Option2.Text = "Normal"
		Me.Option2.UseVisualStyleBackColor = False
		'
		'Option1
		'
		Me.Option1.BackColor = System.Drawing.SystemColors.Control
		Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.Location = New System.Drawing.Point(6, 16)
		Me.Option1.Name = "Option1"
		Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option1.Size = New System.Drawing.Size(81, 15)
		Me.Option1.TabIndex = 67
		Me.Option1.Text = "Safe "
		Me.Option1.UseVisualStyleBackColor = False
		'
		'Timer1
		'
		Me.Timer1.Enabled = True
		Me.Timer1.Interval = 1000
		'
		'Command4
		'
		Me.Command4.BackColor = System.Drawing.SystemColors.Control
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(713, 56)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(72, 43)
		Me.Command4.TabIndex = 39
		Me.Command4.Text = "設定保存"
		Me.Command4.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Button1)
		Me.Frame1.Controls.Add(Me.TextBox1)
		Me.Frame1.Controls.Add(Me.Label11)
		Me.Frame1.Controls.Add(Me.Text4)
		Me.Frame1.Controls.Add(Me.Text5)
		Me.Frame1.Controls.Add(Me.Text3)
		Me.Frame1.Controls.Add(Me.Label6)
		Me.Frame1.Controls.Add(Me.Label4)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(244, 0)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(305, 102)
		Me.Frame1.TabIndex = 33
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "USBカメラ"
		'
		'Button1
		'
		Me.Button1.BackColor = System.Drawing.SystemColors.Control
		Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button1.Location = New System.Drawing.Point(254, 78)
		Me.Button1.Name = "Button1"
		Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button1.Size = New System.Drawing.Size(40, 20)
		Me.Button1.TabIndex = 43
		Me.Button1.Text = "DIR"
		Me.Button1.UseVisualStyleBackColor = False
		'
		'TextBox1
		'
		Me.TextBox1.AcceptsReturn = True
		Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox1.Location = New System.Drawing.Point(82, 78)
		Me.TextBox1.MaxLength = 0
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox1.Size = New System.Drawing.Size(167, 19)
		Me.TextBox1.TabIndex = 42
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(9, 80)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(65, 19)
		Me.Label11.TabIndex = 41
		Me.Label11.Text = "録画Dir"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Text4
		'
		Me.Text4.AcceptsReturn = True
		Me.Text4.BackColor = System.Drawing.SystemColors.Window
		Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.Location = New System.Drawing.Point(128, 44)
		Me.Text4.MaxLength = 0
		Me.Text4.Name = "Text4"
		Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text4.Size = New System.Drawing.Size(166, 19)
		Me.Text4.TabIndex = 40
		Me.Text4.Text = "2004/10/10 12:15:10"
		Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Text5
		'
		Me.Text5.AcceptsReturn = True
		Me.Text5.BackColor = System.Drawing.SystemColors.Window
		Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.Location = New System.Drawing.Point(80, 15)
		Me.Text5.MaxLength = 0
		Me.Text5.Name = "Text5"
		Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text5.Size = New System.Drawing.Size(214, 19)
		Me.Text5.TabIndex = 38
		'
		'Text3
		'
		Me.Text3.AcceptsReturn = True
		Me.Text3.BackColor = System.Drawing.SystemColors.Window
		Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.Location = New System.Drawing.Point(81, 44)
		Me.Text3.MaxLength = 0
		Me.Text3.Name = "Text3"
		Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text3.Size = New System.Drawing.Size(41, 19)
		Me.Text3.TabIndex = 35
		Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(8, 15)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(65, 19)
		Me.Label6.TabIndex = 37
		Me.Label6.Text = "起動Dir"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(9, 44)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(65, 19)
		Me.Label4.TabIndex = 34
		Me.Label4.Text = "カメラ件数"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Combo1
		'
		Me.Combo1.BackColor = System.Drawing.SystemColors.Window
		Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.Location = New System.Drawing.Point(181, 321)
		Me.Combo1.Name = "Combo1"
		Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Combo1.Size = New System.Drawing.Size(57, 20)
		Me.Combo1.TabIndex = 32
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.GroupBox2)
		Me.Frame3.Controls.Add(Me._Command7_5)
		Me.Frame3.Controls.Add(Me._Command7_4)
		Me.Frame3.Controls.Add(Me._Command7_3)
		Me.Frame3.Controls.Add(Me._Command7_2)
		Me.Frame3.Controls.Add(Me._Command7_1)
		Me.Frame3.Controls.Add(Me._Command7_0)
		Me.Frame3.Controls.Add(Me._Check2_5)
		Me.Frame3.Controls.Add(Me._Check2_4)
		Me.Frame3.Controls.Add(Me._Check2_3)
		Me.Frame3.Controls.Add(Me._Check2_2)
		Me.Frame3.Controls.Add(Me._Check2_1)
		Me.Frame3.Controls.Add(Me._Check2_0)
		Me.Frame3.Controls.Add(Me._Combo5_5)
		Me.Frame3.Controls.Add(Me._Combo5_4)
		Me.Frame3.Controls.Add(Me._Combo5_3)
		Me.Frame3.Controls.Add(Me._Combo5_2)
		Me.Frame3.Controls.Add(Me._Combo5_1)
		Me.Frame3.Controls.Add(Me._Combo5_0)
		Me.Frame3.Controls.Add(Me._Combo4_5)
		Me.Frame3.Controls.Add(Me._Combo4_4)
		Me.Frame3.Controls.Add(Me._Combo4_3)
		Me.Frame3.Controls.Add(Me._Combo4_2)
		Me.Frame3.Controls.Add(Me._Combo4_1)
		Me.Frame3.Controls.Add(Me._Combo4_0)
		Me.Frame3.Controls.Add(Me._Check1_5)
		Me.Frame3.Controls.Add(Me._Check1_4)
		Me.Frame3.Controls.Add(Me._Check1_3)
		Me.Frame3.Controls.Add(Me._Check1_2)
		Me.Frame3.Controls.Add(Me._Check1_1)
		Me.Frame3.Controls.Add(Me._Check1_0)
		Me.Frame3.Controls.Add(Me._Command5_5)
		Me.Frame3.Controls.Add(Me._Command5_4)
		Me.Frame3.Controls.Add(Me._Command5_3)
		Me.Frame3.Controls.Add(Me._Command5_2)
		Me.Frame3.Controls.Add(Me._Command5_1)
		Me.Frame3.Controls.Add(Me._Command5_0)
		Me.Frame3.Controls.Add(Me._Combo2_5)
		Me.Frame3.Controls.Add(Me._Combo2_4)
		Me.Frame3.Controls.Add(Me._Combo2_3)
		Me.Frame3.Controls.Add(Me._Combo2_2)
		Me.Frame3.Controls.Add(Me._Combo2_1)
		Me.Frame3.Controls.Add(Me._Combo2_0)
		Me.Frame3.Controls.Add(Me._Text2_3)
		Me.Frame3.Controls.Add(Me._Combo3_5)
		Me.Frame3.Controls.Add(Me._Combo3_4)
		Me.Frame3.Controls.Add(Me._Combo3_3)
		Me.Frame3.Controls.Add(Me._Combo3_2)
		Me.Frame3.Controls.Add(Me._Combo3_1)
		Me.Frame3.Controls.Add(Me._Combo3_0)
		Me.Frame3.Controls.Add(Me._Command1_5)
		Me.Frame3.Controls.Add(Me._Command1_4)
		Me.Frame3.Controls.Add(Me._Command1_3)
		Me.Frame3.Controls.Add(Me._Command1_2)
		Me.Frame3.Controls.Add(Me._Command1_1)
		Me.Frame3.Controls.Add(Me._Command1_0)
		Me.Frame3.Controls.Add(Me._Text2_5)
		Me.Frame3.Controls.Add(Me._Text2_4)
		Me.Frame3.Controls.Add(Me._Text2_2)
		Me.Frame3.Controls.Add(Me._Text2_1)
		Me.Frame3.Controls.Add(Me._Text2_0)
		Me.Frame3.Controls.Add(Me._Text1_5)
		Me.Frame3.Controls.Add(Me._Text1_4)
		Me.Frame3.Controls.Add(Me._Text1_3)
		Me.Frame3.Controls.Add(Me._Text1_2)
		Me.Frame3.Controls.Add(Me._Text1_1)
		Me.Frame3.Controls.Add(Me._Text1_0)
		Me.Frame3.Controls.Add(Me.Label9)
		Me.Frame3.Controls.Add(Me.Label8)
		Me.Frame3.Controls.Add(Me.Label7)
		Me.Frame3.Controls.Add(Me.Label5)
		Me.Frame3.Controls.Add(Me.Label3)
		Me.Frame3.Controls.Add(Me.Label2)
		Me.Frame3.Controls.Add(Me.Label1)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(8, 108)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(855, 214)
		Me.Frame3.TabIndex = 1
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "接続中のＵＳＢカメラ"
		'
		'GroupBox2
		'
		Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox2.Controls.Add(Me.Button8)
		Me.GroupBox2.Controls.Add(Me.Button7)
		Me.GroupBox2.Controls.Add(Me.Button6)
		Me.GroupBox2.Controls.Add(Me.Button5)
		Me.GroupBox2.Controls.Add(Me.Button4)
		Me.GroupBox2.Controls.Add(Me.Button3)
		Me.GroupBox2.Controls.Add(Me.CheckBox8)
		Me.GroupBox2.Controls.Add(Me.CheckBox7)
		Me.GroupBox2.Controls.Add(Me.CheckBox6)
		Me.GroupBox2.Controls.Add(Me.CheckBox5)
		Me.GroupBox2.Controls.Add(Me.CheckBox4)
		Me.GroupBox2.Controls.Add(Me.CheckBox3)
		Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox2.Location = New System.Drawing.Point(601, 16)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox2.Size = New System.Drawing.Size(81, 190)
		Me.GroupBox2.TabIndex = 92
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "録画"
		'
		'Button8
		'
		Me.Button8.Location = New System.Drawing.Point(34, 165)
		Me.Button8.Name = "Button8"
		Me.Button8.Size = New System.Drawing.Size(40, 25)
		Me.Button8.TabIndex = 11
		Me.Button8.Text = "再生"
		Me.Button8.UseVisualStyleBackColor = True
		'
		'Button7
		'
		Me.Button7.Location = New System.Drawing.Point(34, 135)
		Me.Button7.Name = "Button7"
		Me.Button7.Size = New System.Drawing.Size(40, 25)
		Me.Button7.TabIndex = 10
		Me.Button7.Text = "再生"
		Me.Button7.UseVisualStyleBackColor = True
		'
		'Button6
		'
		Me.Button6.Location = New System.Drawing.Point(34, 105)
		Me.Button6.Name = "Button6"
		Me.Button6.Size = New System.Drawing.Size(40, 25)
		Me.Button6.TabIndex = 9
		Me.Button6.Text = "再生"
		Me.Button6.UseVisualStyleBackColor = True
		'
		'Button5
		'
		Me.Button5.Location = New System.Drawing.Point(34, 75)
		Me.Button5.Name = "Button5"
		Me.Button5.Size = New System.Drawing.Size(40, 25)
		Me.Button5.TabIndex = 8
		Me.Button5.Text = "再生"
		Me.Button5.UseVisualStyleBackColor = True
		'
		'Button4
		'
		Me.Button4.Location = New System.Drawing.Point(34, 45)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(40, 25)
		Me.Button4.TabIndex = 7
		Me.Button4.Text = "再生"
		Me.Button4.UseVisualStyleBackColor = True
		'
		'Button3
		'
		Me.Button3.Location = New System.Drawing.Point(34, 15)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(40, 25)
		Me.Button3.TabIndex = 6
		Me.Button3.Text = "再生"
		Me.Button3.UseVisualStyleBackColor = True
		'
		'CheckBox8
		'
		Me.CheckBox8.AutoSize = True
		Me.CheckBox8.Location = New System.Drawing.Point(13, 170)
		Me.CheckBox8.Name = "CheckBox8"
		Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
		Me.CheckBox8.TabIndex = 5
		Me.CheckBox8.UseVisualStyleBackColor = True
		'
		'CheckBox7
		'
		Me.CheckBox7.AutoSize = True
		Me.CheckBox7.Location = New System.Drawing.Point(13, 140)
		Me.CheckBox7.Name = "CheckBox7"
		Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
		Me.CheckBox7.TabIndex = 4
		Me.CheckBox7.UseVisualStyleBackColor = True
		'
		'CheckBox6
		'
		Me.CheckBox6.AutoSize = True
		Me.CheckBox6.Location = New System.Drawing.Point(13, 110)
		Me.CheckBox6.Name = "CheckBox6"
		Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
		Me.CheckBox6.TabIndex = 3
		Me.CheckBox6.UseVisualStyleBackColor = True
		'
		'CheckBox5
		'
		Me.CheckBox5.AutoSize = True
		Me.CheckBox5.Location = New System.Drawing.Point(13, 80)
		Me.CheckBox5.Name = "CheckBox5"
		Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
		Me.CheckBox5.TabIndex = 2
		Me.CheckBox5.UseVisualStyleBackColor = True
		'
		'CheckBox4
		'
		Me.CheckBox4.AutoSize = True
		Me.CheckBox4.Location = New System.Drawing.Point(13, 50)
		Me.CheckBox4.Name = "CheckBox4"
		Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
		Me.CheckBox4.TabIndex = 1
		Me.CheckBox4.UseVisualStyleBackColor = True
		'
		'CheckBox3
		'
		Me.CheckBox3.AutoSize = True
		Me.CheckBox3.Location = New System.Drawing.Point(13, 20)
		Me.CheckBox3.Name = "CheckBox3"
		Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
		Me.CheckBox3.TabIndex = 0
		Me.CheckBox3.UseVisualStyleBackColor = True
		'
		'_Command7_5
		'
		Me._Command7_5.BackColor = System.Drawing.SystemColors.Control
		Me._Command7_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command7_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command7.SetIndex(Me._Command7_5, CType(5, Short))
		Me._Command7_5.Location = New System.Drawing.Point(555, 180)
		Me._Command7_5.Name = "_Command7_5"
		Me._Command7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command7_5.Size = New System.Drawing.Size(40, 25)
		Me._Command7_5.TabIndex = 90
		Me._Command7_5.Text = "加工"
		Me._Command7_5.UseVisualStyleBackColor = False
		'
		'_Command7_4
		'
		Me._Command7_4.BackColor = System.Drawing.SystemColors.Control
		Me._Command7_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command7_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command7.SetIndex(Me._Command7_4, CType(4, Short))
		Me._Command7_4.Location = New System.Drawing.Point(555, 150)
		Me._Command7_4.Name = "_Command7_4"
		Me._Command7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command7_4.Size = New System.Drawing.Size(40, 25)
		Me._Command7_4.TabIndex = 89
		Me._Command7_4.Text = "加工"
		Me._Command7_4.UseVisualStyleBackColor = False
		'
		'_Command7_3
		'
		Me._Command7_3.BackColor = System.Drawing.SystemColors.Control
		Me._Command7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command7.SetIndex(Me._Command7_3, CType(3, Short))
		Me._Command7_3.Location = New System.Drawing.Point(555, 120)
		Me._Command7_3.Name = "_Command7_3"
		Me._Command7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command7_3.Size = New System.Drawing.Size(40, 25)
		Me._Command7_3.TabIndex = 88
		Me._Command7_3.Text = "加工"
		Me._Command7_3.UseVisualStyleBackColor = False
		'
		'_Command7_2
		'
		Me._Command7_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command7.SetIndex(Me._Command7_2, CType(2, Short))
		Me._Command7_2.Location = New System.Drawing.Point(555, 90)
		Me._Command7_2.Name = "_Command7_2"
		Me._Command7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command7_2.Size = New System.Drawing.Size(40, 25)
		Me._Command7_2.TabIndex = 87
		Me._Command7_2.Text = "加工"
		Me._Command7_2.UseVisualStyleBackColor = False
		'
		'_Command7_1
		'
		Me._Command7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command7.SetIndex(Me._Command7_1, CType(1, Short))
		Me._Command7_1.Location = New System.Drawing.Point(555, 60)
		Me._Command7_1.Name = "_Command7_1"
		Me._Command7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command7_1.Size = New System.Drawing.Size(40, 25)
		Me._Command7_1.TabIndex = 86
		Me._Command7_1.Text = "加工"
		Me._Command7_1.UseVisualStyleBackColor = False
		'
		'_Command7_0
		'
		Me._Command7_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command7_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command7.SetIndex(Me._Command7_0, CType(0, Short))
		Me._Command7_0.Location = New System.Drawing.Point(555, 30)
		Me._Command7_0.Name = "_Command7_0"
		Me._Command7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command7_0.Size = New System.Drawing.Size(40, 25)
		Me._Command7_0.TabIndex = 85
		Me._Command7_0.Text = "加工"
		Me._Command7_0.UseVisualStyleBackColor = False
		'
		'_Check2_5
		'
		Me._Check2_5.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_5, CType(5, Short))
		Me._Check2_5.Location = New System.Drawing.Point(688, 185)
		Me._Check2_5.Name = "_Check2_5"
		Me._Check2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_5.Size = New System.Drawing.Size(17, 16)
		Me._Check2_5.TabIndex = 84
		Me._Check2_5.Text = "Check2"
		Me._Check2_5.UseVisualStyleBackColor = False
		'
		'_Check2_4
		'
		Me._Check2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_4, CType(4, Short))
		Me._Check2_4.Location = New System.Drawing.Point(688, 155)
		Me._Check2_4.Name = "_Check2_4"
		Me._Check2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_4.Size = New System.Drawing.Size(17, 16)
		Me._Check2_4.TabIndex = 83
		Me._Check2_4.Text = "Check2"
		Me._Check2_4.UseVisualStyleBackColor = False
		'
		'_Check2_3
		'
		Me._Check2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_3, CType(3, Short))
		Me._Check2_3.Location = New System.Drawing.Point(688, 125)
		Me._Check2_3.Name = "_Check2_3"
		Me._Check2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_3.Size = New System.Drawing.Size(17, 16)
		Me._Check2_3.TabIndex = 82
		Me._Check2_3.Text = "Check2"
		Me._Check2_3.UseVisualStyleBackColor = False
		'
		'_Check2_2
		'
		Me._Check2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_2, CType(2, Short))
		Me._Check2_2.Location = New System.Drawing.Point(688, 95)
		Me._Check2_2.Name = "_Check2_2"
		Me._Check2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_2.Size = New System.Drawing.Size(17, 16)
		Me._Check2_2.TabIndex = 81
		Me._Check2_2.Text = "Check2"
		Me._Check2_2.UseVisualStyleBackColor = False
		'
		'_Check2_1
		'
		Me._Check2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_1, CType(1, Short))
		Me._Check2_1.Location = New System.Drawing.Point(688, 65)
		Me._Check2_1.Name = "_Check2_1"
		Me._Check2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_1.Size = New System.Drawing.Size(17, 15)
		Me._Check2_1.TabIndex = 80
		Me._Check2_1.Text = "Check2"
		Me._Check2_1.UseVisualStyleBackColor = False
		'
		'_Check2_0
		'
		Me._Check2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check2.SetIndex(Me._Check2_0, CType(0, Short))
		Me._Check2_0.Location = New System.Drawing.Point(688, 35)
		Me._Check2_0.Name = "_Check2_0"
		Me._Check2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check2_0.Size = New System.Drawing.Size(17, 15)
		Me._Check2_0.TabIndex = 79
		Me._Check2_0.Text = "Check2"
		Me._Check2_0.UseVisualStyleBackColor = False
		'
		'_Combo5_5
		'
		Me._Combo5_5.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_5, CType(5, Short))
		Me._Combo5_5.Items.AddRange(New Object() {"MJPG", "IYUY2", "I420", "RGB"})
		Me._Combo5_5.Location = New System.Drawing.Point(360, 180)
		Me._Combo5_5.Name = "_Combo5_5"
		Me._Combo5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_5.Size = New System.Drawing.Size(60, 20)
		Me._Combo5_5.TabIndex = 74
		Me._Combo5_5.Text = "Combo5"
		'
		'_Combo5_4
		'
		Me._Combo5_4.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_4, CType(4, Short))
		Me._Combo5_4.Items.AddRange(New Object() {"MJPG", "IYUY2", "I420", "RGB"})
		Me._Combo5_4.Location = New System.Drawing.Point(360, 150)
		Me._Combo5_4.Name = "_Combo5_4"
		Me._Combo5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_4.Size = New System.Drawing.Size(60, 20)
		Me._Combo5_4.TabIndex = 73
		Me._Combo5_4.Text = "Combo5"
		'
		'_Combo5_3
		'
		Me._Combo5_3.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_3, CType(3, Short))
		Me._Combo5_3.Items.AddRange(New Object() {"MJPG", "IYUY2", "I420", "RGB"})
		Me._Combo5_3.Location = New System.Drawing.Point(360, 120)
		Me._Combo5_3.Name = "_Combo5_3"
		Me._Combo5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_3.Size = New System.Drawing.Size(60, 20)
		Me._Combo5_3.TabIndex = 72
		Me._Combo5_3.Text = "Combo5"
		'
		'_Combo5_2
		'
		Me._Combo5_2.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_2, CType(2, Short))
		Me._Combo5_2.Items.AddRange(New Object() {"MJPG", "IYUY2", "I420", "RGB"})
		Me._Combo5_2.Location = New System.Drawing.Point(360, 90)
		Me._Combo5_2.Name = "_Combo5_2"
		Me._Combo5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_2.Size = New System.Drawing.Size(60, 20)
		Me._Combo5_2.TabIndex = 71
		Me._Combo5_2.Text = "Combo5"
		'
		'_Combo5_1
		'
		Me._Combo5_1.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_1, CType(1, Short))
		Me._Combo5_1.Items.AddRange(New Object() {"MJPG", "IYUY2", "I420", "RGB"})
		Me._Combo5_1.Location = New System.Drawing.Point(360, 60)
		Me._Combo5_1.Name = "_Combo5_1"
		Me._Combo5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_1.Size = New System.Drawing.Size(60, 20)
		Me._Combo5_1.TabIndex = 70
		Me._Combo5_1.Text = "Combo5"
		'
		'_Combo5_0
		'
		Me._Combo5_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo5.SetIndex(Me._Combo5_0, CType(0, Short))
		Me._Combo5_0.Items.AddRange(New Object() {"MJPG", "IYUY2", "I420", "RGB"})
		Me._Combo5_0.Location = New System.Drawing.Point(360, 30)
		Me._Combo5_0.Name = "_Combo5_0"
		Me._Combo5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo5_0.Size = New System.Drawing.Size(60, 20)
		Me._Combo5_0.TabIndex = 69
		Me._Combo5_0.Text = "Combo5"
		'
		'_Combo4_5
		'
		Me._Combo4_5.BackColor = System.Drawing.SystemColors.Window
		Me._Combo4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo4_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo4_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo4.SetIndex(Me._Combo4_5, CType(5, Short))
		Me._Combo4_5.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
		Me._Combo4_5.Location = New System.Drawing.Point(490, 180)
		Me._Combo4_5.Name = "_Combo4_5"
		Me._Combo4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo4_5.Size = New System.Drawing.Size(60, 20)
		Me._Combo4_5.TabIndex = 65
		'
		'_Combo4_4
		'
		Me._Combo4_4.BackColor = System.Drawing.SystemColors.Window
		Me._Combo4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo4_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo4_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo4.SetIndex(Me._Combo4_4, CType(4, Short))
		Me._Combo4_4.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
		Me._Combo4_4.Location = New System.Drawing.Point(490, 150)
		Me._Combo4_4.Name = "_Combo4_4"
		Me._Combo4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo4_4.Size = New System.Drawing.Size(60, 20)
		Me._Combo4_4.TabIndex = 64
		'
		'_Combo4_3
		'
		Me._Combo4_3.BackColor = System.Drawing.SystemColors.Window
		Me._Combo4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo4_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo4_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo4.SetIndex(Me._Combo4_3, CType(3, Short))
		Me._Combo4_3.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
		Me._Combo4_3.Location = New System.Drawing.Point(490, 120)
		Me._Combo4_3.Name = "_Combo4_3"
		Me._Combo4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo4_3.Size = New System.Drawing.Size(60, 20)
		Me._Combo4_3.TabIndex = 63
		'
		'_Combo4_2
		'
		Me._Combo4_2.BackColor = System.Drawing.SystemColors.Window
		Me._Combo4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo4_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo4_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo4.SetIndex(Me._Combo4_2, CType(2, Short))
		Me._Combo4_2.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
		Me._Combo4_2.Location = New System.Drawing.Point(490, 90)
		Me._Combo4_2.Name = "_Combo4_2"
		Me._Combo4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo4_2.Size = New System.Drawing.Size(60, 20)
		Me._Combo4_2.TabIndex = 62
		'
		'_Combo4_1
		'
		Me._Combo4_1.BackColor = System.Drawing.SystemColors.Window
		Me._Combo4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo4_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo4_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo4.SetIndex(Me._Combo4_1, CType(1, Short))
		Me._Combo4_1.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
		Me._Combo4_1.Location = New System.Drawing.Point(490, 60)
		Me._Combo4_1.Name = "_Combo4_1"
		Me._Combo4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo4_1.Size = New System.Drawing.Size(60, 20)
		Me._Combo4_1.TabIndex = 61
		'
		'_Combo4_0
		'
		Me._Combo4_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo4_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo4_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo4.SetIndex(Me._Combo4_0, CType(0, Short))
		Me._Combo4_0.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
		Me._Combo4_0.Location = New System.Drawing.Point(490, 30)
		Me._Combo4_0.Name = "_Combo4_0"
		Me._Combo4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo4_0.Size = New System.Drawing.Size(60, 20)
		Me._Combo4_0.TabIndex = 60
		'
		'_Check1_5
		'
		Me._Check1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_5, CType(5, Short))
		Me._Check1_5.Location = New System.Drawing.Point(8, 180)
		Me._Check1_5.Name = "_Check1_5"
		Me._Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_5.Size = New System.Drawing.Size(60, 25)
		Me._Check1_5.TabIndex = 58
		Me._Check1_5.Text = "6号機"
		Me._Check1_5.UseVisualStyleBackColor = False
		'
		'_Check1_4
		'
		Me._Check1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_4, CType(4, Short))
		Me._Check1_4.Location = New System.Drawing.Point(8, 150)
		Me._Check1_4.Name = "_Check1_4"
		Me._Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_4.Size = New System.Drawing.Size(60, 25)
		Me._Check1_4.TabIndex = 57
		Me._Check1_4.Text = "5号機"
		Me._Check1_4.UseVisualStyleBackColor = False
		'
		'_Check1_3
		'
		Me._Check1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
		Me._Check1_3.Location = New System.Drawing.Point(8, 120)
		Me._Check1_3.Name = "_Check1_3"
		Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_3.Size = New System.Drawing.Size(60, 25)
		Me._Check1_3.TabIndex = 56
		Me._Check1_3.Text = "4号機"
		Me._Check1_3.UseVisualStyleBackColor = False
		'
		'_Check1_2
		'
		Me._Check1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_2, CType(2, Short))
		Me._Check1_2.Location = New System.Drawing.Point(8, 90)
		Me._Check1_2.Name = "_Check1_2"
		Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_2.Size = New System.Drawing.Size(60, 25)
		Me._Check1_2.TabIndex = 55
		Me._Check1_2.Text = "3号機"
		Me._Check1_2.UseVisualStyleBackColor = False
		'
		'_Check1_1
		'
		Me._Check1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_1, CType(1, Short))
		Me._Check1_1.Location = New System.Drawing.Point(8, 60)
		Me._Check1_1.Name = "_Check1_1"
		Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_1.Size = New System.Drawing.Size(60, 25)
		Me._Check1_1.TabIndex = 54
		Me._Check1_1.Text = "2号機"
		Me._Check1_1.UseVisualStyleBackColor = False
		'
		'_Check1_0
		'
		Me._Check1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check1.SetIndex(Me._Check1_0, CType(0, Short))
		Me._Check1_0.Location = New System.Drawing.Point(8, 30)
		Me._Check1_0.Name = "_Check1_0"
		Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check1_0.Size = New System.Drawing.Size(60, 25)
		Me._Check1_0.TabIndex = 53
		Me._Check1_0.Text = "1号機"
		Me._Check1_0.UseVisualStyleBackColor = False
		'
		'_Command5_5
		'
		Me._Command5_5.BackColor = System.Drawing.SystemColors.Control
		Me._Command5_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command5_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.SetIndex(Me._Command5_5, CType(5, Short))
		Me._Command5_5.Location = New System.Drawing.Point(230, 180)
		Me._Command5_5.Name = "_Command5_5"
		Me._Command5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command5_5.Size = New System.Drawing.Size(40, 25)
		Me._Command5_5.TabIndex = 52
		Me._Command5_5.Text = "表示"
		Me._Command5_5.UseVisualStyleBackColor = False
		'
		'_Command5_4
		'
		Me._Command5_4.BackColor = System.Drawing.SystemColors.Control
		Me._Command5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command5_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.SetIndex(Me._Command5_4, CType(4, Short))
		Me._Command5_4.Location = New System.Drawing.Point(230, 150)
		Me._Command5_4.Name = "_Command5_4"
		Me._Command5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command5_4.Size = New System.Drawing.Size(40, 25)
		Me._Command5_4.TabIndex = 51
		Me._Command5_4.Text = "表示"
		Me._Command5_4.UseVisualStyleBackColor = False
		'
		'_Command5_3
		'
		Me._Command5_3.BackColor = System.Drawing.SystemColors.Control
		Me._Command5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command5_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.SetIndex(Me._Command5_3, CType(3, Short))
		Me._Command5_3.Location = New System.Drawing.Point(230, 120)
		Me._Command5_3.Name = "_Command5_3"
		Me._Command5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command5_3.Size = New System.Drawing.Size(40, 25)
		Me._Command5_3.TabIndex = 50
		Me._Command5_3.Text = "表示"
		Me._Command5_3.UseVisualStyleBackColor = False
		'
		'_Command5_2
		'
		Me._Command5_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.SetIndex(Me._Command5_2, CType(2, Short))
		Me._Command5_2.Location = New System.Drawing.Point(230, 90)
		Me._Command5_2.Name = "_Command5_2"
		Me._Command5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command5_2.Size = New System.Drawing.Size(40, 25)
		Me._Command5_2.TabIndex = 49
		Me._Command5_2.Text = "表示"
		Me._Command5_2.UseVisualStyleBackColor = False
		'
		'_Command5_1
		'
		Me._Command5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.SetIndex(Me._Command5_1, CType(1, Short))
		Me._Command5_1.Location = New System.Drawing.Point(230, 60)
		Me._Command5_1.Name = "_Command5_1"
		Me._Command5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command5_1.Size = New System.Drawing.Size(40, 25)
		Me._Command5_1.TabIndex = 48
		Me._Command5_1.Text = "表示"
		Me._Command5_1.UseVisualStyleBackColor = False
		'
		'_Command5_0
		'
		Me._Command5_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.SetIndex(Me._Command5_0, CType(0, Short))
		Me._Command5_0.Location = New System.Drawing.Point(230, 30)
		Me._Command5_0.Name = "_Command5_0"
		Me._Command5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command5_0.Size = New System.Drawing.Size(40, 25)
		Me._Command5_0.TabIndex = 47
		Me._Command5_0.Text = "表示"
		Me._Command5_0.UseVisualStyleBackColor = False
		'
		'_Combo2_5
		'
		Me._Combo2_5.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo2_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_5, CType(5, Short))
		Me._Combo2_5.Items.AddRange(New Object() {"1920*1080", "1280*720", "640*480", "320*240"})
		Me._Combo2_5.Location = New System.Drawing.Point(275, 180)
		Me._Combo2_5.Name = "_Combo2_5"
		Me._Combo2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_5.Size = New System.Drawing.Size(80, 20)
		Me._Combo2_5.TabIndex = 46
		'
		'_Combo2_4
		'
		Me._Combo2_4.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo2_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_4, CType(4, Short))
		Me._Combo2_4.Items.AddRange(New Object() {"1920*1080", "1280*720", "640*480", "320*240"})
		Me._Combo2_4.Location = New System.Drawing.Point(275, 150)
		Me._Combo2_4.Name = "_Combo2_4"
		Me._Combo2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_4.Size = New System.Drawing.Size(80, 20)
		Me._Combo2_4.TabIndex = 45
		'
		'_Combo2_3
		'
		Me._Combo2_3.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_3, CType(3, Short))
		Me._Combo2_3.Items.AddRange(New Object() {"1920*1080", "1280*720", "640*480", "320*240"})
		Me._Combo2_3.Location = New System.Drawing.Point(275, 122)
		Me._Combo2_3.Name = "_Combo2_3"
		Me._Combo2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_3.Size = New System.Drawing.Size(80, 20)
		Me._Combo2_3.TabIndex = 44
		'
		'_Combo2_2
		'
		Me._Combo2_2.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_2, CType(2, Short))
		Me._Combo2_2.Items.AddRange(New Object() {"1920*1080", "1280*720", "640*480", "320*240"})
		Me._Combo2_2.Location = New System.Drawing.Point(275, 92)
		Me._Combo2_2.Name = "_Combo2_2"
		Me._Combo2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_2.Size = New System.Drawing.Size(80, 20)
		Me._Combo2_2.TabIndex = 43
		'
		'_Combo2_1
		'
		Me._Combo2_1.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_1, CType(1, Short))
		Me._Combo2_1.Items.AddRange(New Object() {"1920*1080", "1280*720", "640*480", "320*240"})
		Me._Combo2_1.Location = New System.Drawing.Point(275, 60)
		Me._Combo2_1.Name = "_Combo2_1"
		Me._Combo2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_1.Size = New System.Drawing.Size(80, 20)
		Me._Combo2_1.TabIndex = 42
		'
		'_Combo2_0
		'
		Me._Combo2_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo2_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo2.SetIndex(Me._Combo2_0, CType(0, Short))
		Me._Combo2_0.Items.AddRange(New Object() {"1920*1080", "1280*720", "640*480", "320*240"})
		Me._Combo2_0.Location = New System.Drawing.Point(275, 30)
		Me._Combo2_0.Name = "_Combo2_0"
		Me._Combo2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo2_0.Size = New System.Drawing.Size(80, 20)
		Me._Combo2_0.TabIndex = 41
		'
		'_Text2_3
		'
		Me._Text2_3.AcceptsReturn = True
		Me._Text2_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_3, CType(3, Short))
		Me._Text2_3.Location = New System.Drawing.Point(705, 123)
		Me._Text2_3.MaxLength = 0
		Me._Text2_3.Name = "_Text2_3"
		Me._Text2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_3.Size = New System.Drawing.Size(100, 19)
		Me._Text2_3.TabIndex = 29
		'
		'_Combo3_5
		'
		Me._Combo3_5.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_5, CType(5, Short))
		Me._Combo3_5.Items.AddRange(New Object() {"1000", "2000", "3000", "4000", "5000", "6000", "7000", "8000", "9000"})
		Me._Combo3_5.Location = New System.Drawing.Point(425, 180)
		Me._Combo3_5.Name = "_Combo3_5"
		Me._Combo3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_5.Size = New System.Drawing.Size(60, 20)
		Me._Combo3_5.TabIndex = 27
		'
		'_Combo3_4
		'
		Me._Combo3_4.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_4, CType(4, Short))
		Me._Combo3_4.Items.AddRange(New Object() {"1000", "2000", "3000", "4000", "5000", "6000", "7000", "8000", "9000"})
		Me._Combo3_4.Location = New System.Drawing.Point(425, 150)
		Me._Combo3_4.Name = "_Combo3_4"
		Me._Combo3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_4.Size = New System.Drawing.Size(60, 20)
		Me._Combo3_4.TabIndex = 26
		'
		'_Combo3_3
		'
		Me._Combo3_3.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_3, CType(3, Short))
		Me._Combo3_3.Items.AddRange(New Object() {"1000", "2000", "3000", "4000", "5000", "6000", "7000", "8000", "9000"})
		Me._Combo3_3.Location = New System.Drawing.Point(425, 120)
		Me._Combo3_3.Name = "_Combo3_3"
		Me._Combo3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_3.Size = New System.Drawing.Size(60, 20)
		Me._Combo3_3.TabIndex = 25
		'
		'_Combo3_2
		'
		Me._Combo3_2.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_2, CType(2, Short))
		Me._Combo3_2.Items.AddRange(New Object() {"1000", "2000", "3000", "4000", "5000", "6000", "7000", "8000", "9000"})
		Me._Combo3_2.Location = New System.Drawing.Point(425, 90)
		Me._Combo3_2.Name = "_Combo3_2"
		Me._Combo3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_2.Size = New System.Drawing.Size(60, 20)
		Me._Combo3_2.TabIndex = 24
		'
		'_Combo3_1
		'
		Me._Combo3_1.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_1, CType(1, Short))
		Me._Combo3_1.Items.AddRange(New Object() {"1000", "2000", "3000", "4000", "5000", "6000", "7000", "8000", "9000"})
		Me._Combo3_1.Location = New System.Drawing.Point(425, 60)
		Me._Combo3_1.Name = "_Combo3_1"
		Me._Combo3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_1.Size = New System.Drawing.Size(60, 20)
		Me._Combo3_1.TabIndex = 23
		'
		'_Combo3_0
		'
		Me._Combo3_0.BackColor = System.Drawing.SystemColors.Window
		Me._Combo3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Combo3_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._Combo3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo3.SetIndex(Me._Combo3_0, CType(0, Short))
		Me._Combo3_0.Items.AddRange(New Object() {"1000", "2000", "3000", "4000", "5000", "6000", "7000", "8000", "9000"})
		Me._Combo3_0.Location = New System.Drawing.Point(425, 30)
		Me._Combo3_0.Name = "_Combo3_0"
		Me._Combo3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Combo3_0.Size = New System.Drawing.Size(60, 20)
		Me._Combo3_0.TabIndex = 22
		'
		'_Command1_5
		'
		Me._Command1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_5, CType(5, Short))
		Me._Command1_5.Location = New System.Drawing.Point(809, 183)
		Me._Command1_5.Name = "_Command1_5"
		Me._Command1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_5.Size = New System.Drawing.Size(40, 20)
		Me._Command1_5.TabIndex = 21
		Me._Command1_5.Text = "DIR"
		Me._Command1_5.UseVisualStyleBackColor = False
		'
		'_Command1_4
		'
		Me._Command1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_4, CType(4, Short))
		Me._Command1_4.Location = New System.Drawing.Point(809, 153)
		Me._Command1_4.Name = "_Command1_4"
		Me._Command1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_4.Size = New System.Drawing.Size(40, 20)
		Me._Command1_4.TabIndex = 20
		Me._Command1_4.Text = "DIR"
		Me._Command1_4.UseVisualStyleBackColor = False
		'
		'_Command1_3
		'
		Me._Command1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_3, CType(3, Short))
		Me._Command1_3.Location = New System.Drawing.Point(809, 123)
		Me._Command1_3.Name = "_Command1_3"
		Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_3.Size = New System.Drawing.Size(40, 20)
		Me._Command1_3.TabIndex = 19
		Me._Command1_3.Text = "DIR"
		Me._Command1_3.UseVisualStyleBackColor = False
		'
		'_Command1_2
		'
		Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_2, CType(2, Short))
		Me._Command1_2.Location = New System.Drawing.Point(809, 93)
		Me._Command1_2.Name = "_Command1_2"
		Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_2.Size = New System.Drawing.Size(40, 20)
		Me._Command1_2.TabIndex = 18
		Me._Command1_2.Text = "DIR"
		Me._Command1_2.UseVisualStyleBackColor = False
		'
		'_Command1_1
		'
		Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_1, CType(1, Short))
		Me._Command1_1.Location = New System.Drawing.Point(809, 63)
		Me._Command1_1.Name = "_Command1_1"
		Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_1.Size = New System.Drawing.Size(40, 20)
		Me._Command1_1.TabIndex = 17
		Me._Command1_1.Text = "DIR"
		Me._Command1_1.UseVisualStyleBackColor = False
		'
		'_Command1_0
		'
		Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.SetIndex(Me._Command1_0, CType(0, Short))
		Me._Command1_0.Location = New System.Drawing.Point(809, 32)
		Me._Command1_0.Name = "_Command1_0"
		Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_0.Size = New System.Drawing.Size(40, 20)
		Me._Command1_0.TabIndex = 16
		Me._Command1_0.Text = "DIR"
		Me._Command1_0.UseVisualStyleBackColor = False
		'
		'_Text2_5
		'
		Me._Text2_5.AcceptsReturn = True
		Me._Text2_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_5, CType(5, Short))
		Me._Text2_5.Location = New System.Drawing.Point(705, 183)
		Me._Text2_5.MaxLength = 0
		Me._Text2_5.Name = "_Text2_5"
		Me._Text2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_5.Size = New System.Drawing.Size(100, 19)
		Me._Text2_5.TabIndex = 15
		'
		'_Text2_4
		'
		Me._Text2_4.AcceptsReturn = True
		Me._Text2_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_4, CType(4, Short))
		Me._Text2_4.Location = New System.Drawing.Point(705, 153)
		Me._Text2_4.MaxLength = 0
		Me._Text2_4.Name = "_Text2_4"
		Me._Text2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_4.Size = New System.Drawing.Size(100, 19)
		Me._Text2_4.TabIndex = 14
		'
		'_Text2_2
		'
		Me._Text2_2.AcceptsReturn = True
		Me._Text2_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_2, CType(2, Short))
		Me._Text2_2.Location = New System.Drawing.Point(705, 93)
		Me._Text2_2.MaxLength = 0
		Me._Text2_2.Name = "_Text2_2"
		Me._Text2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_2.Size = New System.Drawing.Size(100, 19)
		Me._Text2_2.TabIndex = 13
		'
		'_Text2_1
		'
		Me._Text2_1.AcceptsReturn = True
		Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
		Me._Text2_1.Location = New System.Drawing.Point(705, 63)
		Me._Text2_1.MaxLength = 0
		Me._Text2_1.Name = "_Text2_1"
		Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_1.Size = New System.Drawing.Size(100, 19)
		Me._Text2_1.TabIndex = 12
		'
		'_Text2_0
		'
		Me._Text2_0.AcceptsReturn = True
		Me._Text2_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.SetIndex(Me._Text2_0, CType(0, Short))
		Me._Text2_0.Location = New System.Drawing.Point(705, 33)
		Me._Text2_0.MaxLength = 0
		Me._Text2_0.Name = "_Text2_0"
		Me._Text2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_0.Size = New System.Drawing.Size(100, 19)
		Me._Text2_0.TabIndex = 11
		'
		'_Text1_5
		'
		Me._Text1_5.AcceptsReturn = True
		Me._Text1_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_5, CType(5, Short))
		Me._Text1_5.Location = New System.Drawing.Point(65, 180)
		Me._Text1_5.MaxLength = 0
		Me._Text1_5.Name = "_Text1_5"
		Me._Text1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_5.Size = New System.Drawing.Size(160, 19)
		Me._Text1_5.TabIndex = 7
		'
		'_Text1_4
		'
		Me._Text1_4.AcceptsReturn = True
		Me._Text1_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_4, CType(4, Short))
		Me._Text1_4.Location = New System.Drawing.Point(65, 150)
		Me._Text1_4.MaxLength = 0
		Me._Text1_4.Name = "_Text1_4"
		Me._Text1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_4.Size = New System.Drawing.Size(160, 19)
		Me._Text1_4.TabIndex = 6
		'
		'_Text1_3
		'
		Me._Text1_3.AcceptsReturn = True
		Me._Text1_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_3, CType(3, Short))
		Me._Text1_3.Location = New System.Drawing.Point(65, 120)
		Me._Text1_3.MaxLength = 0
		Me._Text1_3.Name = "_Text1_3"
		Me._Text1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_3.Size = New System.Drawing.Size(160, 19)
		Me._Text1_3.TabIndex = 5
		'
		'_Text1_2
		'
		Me._Text1_2.AcceptsReturn = True
		Me._Text1_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_2, CType(2, Short))
		Me._Text1_2.Location = New System.Drawing.Point(65, 90)
		Me._Text1_2.MaxLength = 0
		Me._Text1_2.Name = "_Text1_2"
		Me._Text1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_2.Size = New System.Drawing.Size(160, 19)
		Me._Text1_2.TabIndex = 4
		'
		'_Text1_1
		'
		Me._Text1_1.AcceptsReturn = True
		Me._Text1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
		Me._Text1_1.Location = New System.Drawing.Point(65, 60)
		Me._Text1_1.MaxLength = 0
		Me._Text1_1.Name = "_Text1_1"
		Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_1.Size = New System.Drawing.Size(160, 19)
		Me._Text1_1.TabIndex = 3
		'
		'_Text1_0
		'
		Me._Text1_0.AcceptsReturn = True
		Me._Text1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
		Me._Text1_0.Location = New System.Drawing.Point(65, 30)
		Me._Text1_0.MaxLength = 0
		Me._Text1_0.Name = "_Text1_0"
		Me._Text1_0.ReadOnly = True
		Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_0.Size = New System.Drawing.Size(160, 19)
		Me._Text1_0.TabIndex = 2
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(288, 16)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(49, 15)
		Me.Label9.TabIndex = 78
		Me.Label9.Text = "Format"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(360, 15)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(41, 15)
		Me.Label8.TabIndex = 77
		Me.Label8.Text = "圧縮"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(480, 16)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(72, 15)
		Me.Label7.TabIndex = 76
		Me.Label7.Text = "開始Frame"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(424, 15)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(57, 15)
		Me.Label5.TabIndex = 28
		Me.Label5.Text = "間隔Msec"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(702, 15)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(107, 15)
		Me.Label3.TabIndex = 10
		Me.Label3.Text = "送信先デレクトリ"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(96, 15)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(81, 15)
		Me.Label2.TabIndex = 9
		Me.Label2.Text = "デバイス名称"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 15)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(41, 15)
		Me.Label1.TabIndex = 8
		Me.Label1.Text = "カメラ"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.Command3)
		Me.Frame2.Controls.Add(Me.Command2)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(8, 0)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(139, 102)
		Me.Frame2.TabIndex = 0
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "処理"
		'
		'Command6
		'
		Me.Command6.BackColor = System.Drawing.SystemColors.Control
		Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command6.Location = New System.Drawing.Point(159, 73)
		Me.Command6.Name = "Command6"
		Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command6.Size = New System.Drawing.Size(74, 30)
		Me.Command6.TabIndex = 37
		Me.Command6.Text = "ＨＥＬＰ"
		Me.Command6.UseVisualStyleBackColor = False
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(74, 25)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(58, 64)
		Me.Command3.TabIndex = 31
		Me.Command3.Text = "終了"
		Me.Command3.UseVisualStyleBackColor = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(10, 23)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(58, 66)
		Me.Command2.TabIndex = 30
		Me.Command2.Text = "開始"
		Me.Command2.UseVisualStyleBackColor = False
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FILE, Me.option_Renamed, Me.JPGQUALTY, Me.verdsp})
		'
		'FILE
		'
		Me.FILE.Index = 0
		Me.FILE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.EXIT_Renamed})
		Me.FILE.Text = "ファイル"
		'
		'EXIT_Renamed
		'
		Me.EXIT_Renamed.Index = 0
		Me.EXIT_Renamed.Text = "終了"
		'
		'option_Renamed
		'
		Me.option_Renamed.Index = 1
		Me.option_Renamed.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.HELP, Me.dirdel, Me.fback})
		Me.option_Renamed.Text = "オプション"
		'
		'HELP
		'
		Me.HELP.Index = 0
		Me.HELP.Text = "ヘルプ"
		'
		'dirdel
		'
		Me.dirdel.Index = 1
		Me.dirdel.Text = "初期値設定"
		'
		'fback
		'
		Me.fback.Index = 2
		Me.fback.Text = "再読込"
		'
		'JPGQUALTY
		'
		Me.JPGQUALTY.Index = 2
		Me.JPGQUALTY.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.JPG90, Me.JPG80, Me.JPG70, Me.JPG60, Me.JPG50, Me.JPG40, Me.JPG30, Me.JPG20})
		Me.JPGQUALTY.Text = "JPG品質"
		'
		'JPG90
		'
		Me.JPG90.Index = 0
		Me.JPG90.Text = "90"
		'
		'JPG80
		'
		Me.JPG80.Index = 1
		Me.JPG80.Text = "80"
		'
		'JPG70
		'
		Me.JPG70.Index = 2
		Me.JPG70.Text = "70"
		'
		'JPG60
		'
		Me.JPG60.Index = 3
		Me.JPG60.Text = "60"
		'
		'JPG50
		'
		Me.JPG50.Index = 4
		Me.JPG50.Text = "50"
		'
		'JPG40
		'
		Me.JPG40.Index = 5
		Me.JPG40.Text = "40"
		'
		'JPG30
		'
		Me.JPG30.Index = 6
		Me.JPG30.Text = "30"
		'
		'JPG20
		'
		Me.JPG20.Index = 7
		Me.JPG20.Text = "20"
		'
		'verdsp
		'
		Me.verdsp.Index = 3
		Me.verdsp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Verdisp})
		Me.verdsp.Text = "Version"
		'
		'Verdisp
		'
		Me.Verdisp.Index = 0
		Me.Verdisp.Text = "表示"
		'
		'Text7
		'
		Me.Text7.AcceptsReturn = True
		Me.Text7.BackColor = System.Drawing.SystemColors.Window
		Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.Location = New System.Drawing.Point(140, 323)
		Me.Text7.MaxLength = 0
		Me.Text7.Name = "Text7"
		Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text7.Size = New System.Drawing.Size(40, 19)
		Me.Text7.TabIndex = 93
		Me.Text7.Text = "Text7"
		Me.Text7.Visible = False
		'
		'Label10
		'
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label10.Location = New System.Drawing.Point(28, 325)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(32, 16)
		Me.Label10.TabIndex = 94
		Me.Label10.Text = "Label10"
		Me.Label10.Visible = False
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox1.Controls.Add(Me.CheckBox2)
		Me.GroupBox1.Controls.Add(Me.CheckBox1)
		Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox1.Location = New System.Drawing.Point(146, 0)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox1.Size = New System.Drawing.Size(97, 67)
		Me.GroupBox1.TabIndex = 95
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "起動モード"
		'
		'CheckBox2
		'
		Me.CheckBox2.AutoSize = True
		Me.CheckBox2.Location = New System.Drawing.Point(8, 40)
		Me.CheckBox2.Name = "CheckBox2"
		Me.CheckBox2.Size = New System.Drawing.Size(84, 16)
		Me.CheckBox2.TabIndex = 97
		Me.CheckBox2.Text = "タイマー起動"
		Me.CheckBox2.UseVisualStyleBackColor = True
		'
		'CheckBox1
		'
		Me.CheckBox1.AutoSize = True
		Me.CheckBox1.Location = New System.Drawing.Point(8, 18)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(72, 16)
		Me.CheckBox1.TabIndex = 96
		Me.CheckBox1.Text = "自動起動"
		Me.CheckBox1.UseVisualStyleBackColor = True
		'
		'Button2
		'
		Me.Button2.BackColor = System.Drawing.SystemColors.Control
		Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button2.Location = New System.Drawing.Point(791, 56)
		Me.Button2.Name = "Button2"
		Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button2.Size = New System.Drawing.Size(72, 43)
		Me.Button2.TabIndex = 96
		Me.Button2.Text = "AVI作成"
		Me.Button2.UseVisualStyleBackColor = False
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.RadioButton2)
		Me.GroupBox3.Controls.Add(Me.RadioButton1)
		Me.GroupBox3.Location = New System.Drawing.Point(563, 56)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(144, 46)
		Me.GroupBox3.TabIndex = 97
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "録画単位"
		'
		'RadioButton2
		'
		Me.RadioButton2.Location = New System.Drawing.Point(73, 17)
		Me.RadioButton2.Name = "RadioButton2"
		Me.RadioButton2.Size = New System.Drawing.Size(58, 21)
		Me.RadioButton2.TabIndex = 1
		Me.RadioButton2.Text = "１日毎"
		Me.RadioButton2.UseVisualStyleBackColor = True
		'
		'RadioButton1
		'
		Me.RadioButton1.Location = New System.Drawing.Point(6, 15)
		Me.RadioButton1.Name = "RadioButton1"
		Me.RadioButton1.Size = New System.Drawing.Size(68, 24)
		Me.RadioButton1.TabIndex = 0
		Me.RadioButton1.Text = "時間毎"
		Me.RadioButton1.UseVisualStyleBackColor = True
		'
		'Form2
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(875, 349)
		Me.Controls.Add(Me.Command6)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Text7)
		Me.Controls.Add(Me.Frame5)
		Me.Controls.Add(Me.Text6)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Command4)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Combo1)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(10, 56)
		Me.MaximizeBox = False
		Me.Menu = Me.MainMenu1
		Me.MinimizeBox = False
		Me.Name = "Form2"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "WEBカメラ VB.NET Caputure版 5.0"
		Me.Frame5.ResumeLayout(False)
		Me.Frame4.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Check2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Combo5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Command5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Command7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

    End Sub
#End Region
End Class
