Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Not declared WithEvents, so no Handles clause can bind to this field, and its events need
	''' AddHandler.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Like ToolTip1, it is not WithEvents, so its own events can only be wired with AddHandler.
	''' </summary>
	Public MainMenu1 As System.Windows.Forms.MainMenu

	''' <summary>
	''' Shared, so one reference serves every Form1 in the process rather than one per window. It
	''' stays alive until it is cleared or the process ends.
	''' </summary>
	Private Shared m_vb6FormDefInstance As Form1
	''' <summary>
	''' Also Shared, and it starts as False.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean

	''' <summary>
	''' Integer fields start at 0, so code that reads this before any assignment sees 0.
	''' </summary>
	Private capdsw As Integer
	Private edevnt As Integer

	''' <summary>
	''' Starts at 0, like capstsw2 below, until code assigns it.
	''' </summary>
	Private capstsw1 As Integer
	Private capstsw2 As Integer
	''' <summary>
	''' Typed as Button, so unlike btnobj its element calls are checked at compile time. It is
	''' Nothing until it is sized or assigned.
	''' </summary>
	Private Botn1arry() As System.Windows.Forms.Button

	Public Shared Property DefInstance() As Form1
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form1()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Form1)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short
		Dim inird As Boolean
		windir = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
		mydir = windir & System.IO.Path.DirectorySeparatorChar
		form2obj = New Form2()
		inird = IniFileRd(form2obj)
		ChkBox2arry = New System.Windows.Forms.CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6}
		For i = 0 To 5
			If inird Then
				Check1(i).CheckState = edtsw(i)
				Check2(i).CheckState = colsw(i)
				ChkBox2arry(i).CheckState = recmode(i)
				HScroll4(i).Value = edtrgn(i)
				VScroll2(i).Value = edtzom(i)
				VScroll1(i).Value = edtbrt(i)
				HScroll1(i).Value = edtred(i)
				HScroll2(i).Value = edtgrn(i)
				HScroll3(i).Value = edtbre(i)
			Else
				Call edtget(i)
			End If
		Next
		Call capdspset()
		If wrtmod = 0 Then
			form2obj.RadioButton1.Checked = True
		Else
			form2obj.RadioButton2.Checked = True
		End If
	End Sub

	''' <summary>
	''' Shows each camera's settings from form2obj in its panel.
	''' </summary>
	Private Sub capdspset()
		Dim i As Short
		For i = 0 To 5
			Text4(i).Text = form2obj.Text1(i).Text
			Text2(i).Text = form2obj.Text2(i).Text
			Label5(i).Text = form2obj.Combo2(i).Text
			Label9(i).Text = form2obj.Combo5(i).Text
			capjdir(i) = form2obj.Text1(i).Text
		Next
	End Sub

	''' <summary>
	''' The panel's 加工, 色調 and 録画 boxes and its sliders into the camera's globals.
	''' </summary>
	Private Sub edtget(ByVal i As Short)
		edtsw(i) = Check1(i).CheckState
		colsw(i) = Check2(i).CheckState
		recmode(i) = ChkBox2arry(i).CheckState
		edtrgn(i) = HScroll4(i).Value
		edtzom(i) = VScroll2(i).Value
		edtbrt(i) = VScroll1(i).Value
		edtred(i) = HScroll1(i).Value
		edtgrn(i) = HScroll2(i).Value
		edtbre(i) = HScroll3(i).Value
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click, menuret.Click
		form2obj.ShowDialog()
	End Sub

	Private Sub Verdisp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Verdisp.Click
		MsgBox(capdspver, MsgBoxStyle.Information, Prog_Title)
	End Sub

	Private Sub menuhdisp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles menuhdisp.Click
		Call HelpDisp(eventSender, eventArgs, Me)
	End Sub

End Class
