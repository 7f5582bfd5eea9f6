' Defines the main settings window as a partial Windows Forms class: it declares the
' designer-created controls and menu items, keeps a VB6-style shared default instance, and handles
' a few events. Numbered controls are declared both as separate fields and as compatibility
' control-array wrappers, so events can be routed by index. The constructor may register the new
' form as the shared default instance and then builds the controls. Button2 disables the Form1
' default instance and shows Form9, and the two radio buttons write 0 or 1 into wrtmod, which
' other code reads.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.IO
Imports System.Drawing
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Unlike most controls here it is Public, so code outside the form can set tool tips on this
	''' form's controls.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Option4 As System.Windows.Forms.RadioButton
	Friend WithEvents Option3 As System.Windows.Forms.RadioButton
	Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
	Friend WithEvents Text6 As System.Windows.Forms.TextBox
	Friend WithEvents Option2 As System.Windows.Forms.RadioButton
	Friend WithEvents Option1 As System.Windows.Forms.RadioButton
	Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents Command4 As System.Windows.Forms.Button
	Friend WithEvents Text4 As System.Windows.Forms.TextBox
	Friend WithEvents Text5 As System.Windows.Forms.TextBox
	Friend WithEvents Text3 As System.Windows.Forms.TextBox
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents Combo1 As System.Windows.Forms.ComboBox
	''' <summary>
	''' Names ending in _N are the members of one VB6-style control array, where N is the index
	''' within it; for example, _Command7_0 to _Command7_5 are indexes 0 to 5 of Command7.
	''' </summary>
	Friend WithEvents _Command7_5 As System.Windows.Forms.Button
	Friend WithEvents _Command7_4 As System.Windows.Forms.Button
	Friend WithEvents _Command7_3 As System.Windows.Forms.Button
	Friend WithEvents _Command7_2 As System.Windows.Forms.Button
	Friend WithEvents _Command7_1 As System.Windows.Forms.Button
	Friend WithEvents _Command7_0 As System.Windows.Forms.Button
	Friend WithEvents _Check2_5 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check2_4 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check2_3 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check2_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check2_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check2_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Combo5_5 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo5_4 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo5_3 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo5_2 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo5_1 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo5_0 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo4_5 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo4_4 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo4_3 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo4_2 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo4_1 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo4_0 As System.Windows.Forms.ComboBox
	Friend WithEvents _Check1_5 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_4 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_3 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_2 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_1 As System.Windows.Forms.CheckBox
	Friend WithEvents _Check1_0 As System.Windows.Forms.CheckBox
	Friend WithEvents _Command5_5 As System.Windows.Forms.Button
	Friend WithEvents _Command5_4 As System.Windows.Forms.Button
	Friend WithEvents _Command5_3 As System.Windows.Forms.Button
	Friend WithEvents _Command5_2 As System.Windows.Forms.Button
	Friend WithEvents _Command5_1 As System.Windows.Forms.Button
	Friend WithEvents _Command5_0 As System.Windows.Forms.Button
	Friend WithEvents _Combo2_5 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo2_4 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo2_3 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo2_2 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo2_1 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo2_0 As System.Windows.Forms.ComboBox
	Friend WithEvents _Text2_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Combo3_5 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo3_4 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo3_3 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo3_2 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo3_1 As System.Windows.Forms.ComboBox
	Friend WithEvents _Combo3_0 As System.Windows.Forms.ComboBox
	Friend WithEvents _Command1_5 As System.Windows.Forms.Button
	Friend WithEvents _Command1_4 As System.Windows.Forms.Button
	Friend WithEvents _Command1_3 As System.Windows.Forms.Button
	Friend WithEvents _Command1_2 As System.Windows.Forms.Button
	Friend WithEvents _Command1_1 As System.Windows.Forms.Button
	Friend WithEvents _Command1_0 As System.Windows.Forms.Button
	Friend WithEvents _Text2_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text2_0 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_5 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_4 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_3 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_2 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_1 As System.Windows.Forms.TextBox
	Friend WithEvents _Text1_0 As System.Windows.Forms.TextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
	Friend WithEvents Command3 As System.Windows.Forms.Button
	Friend WithEvents Command2 As System.Windows.Forms.Button
	Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Each compatibility array groups the like-named _Name_N controls so that one handler receives
	''' events for all of them and can tell which one fired by its index.
	''' </summary>
	Public WithEvents Check1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents Check2 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents Combo2 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents Combo3 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents Combo4 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents Combo5 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Friend WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Command5 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Friend WithEvents Command7 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Text2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	''' <summary>
	''' The _Renamed suffix keeps this identifier apart from the language keyword or a clashing
	''' member name. References to this menu item must use the name as it stands.
	''' </summary>
	Friend WithEvents EXIT_Renamed As System.Windows.Forms.MenuItem
	Friend WithEvents FILE As System.Windows.Forms.MenuItem
	Friend WithEvents HELP As System.Windows.Forms.MenuItem
	Friend WithEvents dirdel As System.Windows.Forms.MenuItem
	Friend WithEvents fback As System.Windows.Forms.MenuItem
	Friend WithEvents option_Renamed As System.Windows.Forms.MenuItem
	Friend WithEvents JPG90 As System.Windows.Forms.MenuItem
	Friend WithEvents JPG80 As System.Windows.Forms.MenuItem
	Friend WithEvents JPG70 As System.Windows.Forms.MenuItem
	Friend WithEvents JPG60 As System.Windows.Forms.MenuItem
	Friend WithEvents JPG50 As System.Windows.Forms.MenuItem
	Friend WithEvents JPG40 As System.Windows.Forms.MenuItem
	Friend WithEvents JPG30 As System.Windows.Forms.MenuItem
	Friend WithEvents JPG20 As System.Windows.Forms.MenuItem
	Friend WithEvents JPGQUALTY As System.Windows.Forms.MenuItem
	Friend WithEvents Verdisp As System.Windows.Forms.MenuItem
	Friend WithEvents verdsp As System.Windows.Forms.MenuItem
	''' <summary>
	''' Public, like ToolTip1, so other code can reach this form's menu bar directly.
	''' </summary>
	Public MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents Text7 As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents Label11 As System.Windows.Forms.Label
	''' <summary>
	''' Holds the single shared Form2 that VB6-style code reaches without creating its own instance.
	''' It stays Nothing until a constructor run assigns it.
	''' </summary>
	Private Shared m_vb6FormDefInstance As Form2
	''' <summary>
	''' When True, the next constructed Form2 becomes the default instance, even if it is not the
	''' start-up form.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Decides whether this instance becomes the shared default before any controls exist.
	''' InitializeComponent runs last, so the default reference may point to a form whose controls
	''' are not built yet.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		' An existing default instance is never replaced; later instances only build their own
		' controls.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' EntryPoint is Nothing when the assembly has no entry point, and reading
				' DeclaringType then throws. The empty Catch swallows that error, and the form is
				' then simply not made the default.
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
						' Only the first Form2 built becomes the default this way, and only if
						' Form2 declares the program's entry point. Later instances find the field
						' already set at the check above.
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only for an explicit Dispose call. The components container is
		' released then, and not during finalization, when those objects may already be gone.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base class cleanup runs in both cases, after this form's own components are
		' released.
		MyBase.Dispose(Disposing)
	End Sub
#End Region
	''' <summary>
	''' A public array of checkboxes that other code can fill and index, apart from the
	''' compatibility wrappers above.
	''' </summary>
	Public ChkBox1arry() As CheckBox
	''' <summary>
	''' A class-level array of buttons; Dim at class level makes it private to this form.
	''' </summary>
	Dim btn1_arry() As Button

	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		' Passes the sender, the event data and this form itself, so HelpDisp can tell which
		' window asked for help.
		Call HelpDisp(eventSender, eventArgs, Me)
	End Sub

	Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
		' This acts on Form1's shared default instance, so any other Form1 object stays enabled.
		Form1.DefInstance.Enabled = False
		' Show returns at once, without waiting for Form9 to close. Form1 stays disabled after
		' this handler ends until something enables it again.
		Form9.DefInstance.Show()
	End Sub

	Private Sub RadioButton1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton1.CheckedChanged
		' CheckedChanged fires both for the button being checked and for the button being cleared,
		' so the guard lets only the newly checked button write wrtmod. For example, picking
		' RadioButton1 sets wrtmod to 0, while the matching clear event on RadioButton2 changes
		' nothing.
		If RadioButton1.Checked Then
			wrtmod = 0
		End If
	End Sub

	Private Sub RadioButton2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton2.CheckedChanged
		' Same guard as RadioButton1, with the opposite value. Switching to this button gives
		' wrtmod 1, and RadioButton1's unchecked event leaves it unchanged.
		If RadioButton2.Checked Then
			wrtmod = 1
		End If
	End Sub
End Class
