' Holds a form's grid state and its designer-declared controls, and decides in the constructor
' whether a new instance becomes the form's shared default instance. Construction runs the
' default-instance check first and then InitializeComponent, so the default is already registered
' when the controls are built. Dispose releases the component container before the base form
' cleans up. The arrays are fields shared by every member of the partial class. The controls are
' named in sets by a numeric suffix, and the sets with suffixes 5 and 4 repeat one layout of
' scroll bars, check boxes, a picture box, text boxes and labels alongside a group box.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Bounds are 0 to 6 by 0 to 8, giving 7 by 9 = 63 cells; btnold and btnobj use the same
	''' bounds, so one index pair addresses matching cells in all three grids.
	''' </summary>
	Dim btnset(6, 8) As Integer
	Dim btnold(6, 8) As Integer
	Dim btnobj(6, 8) As Object
	''' <summary>
	''' Indices run 0 to 6, seven entries, matching the first dimension of the grids above.
	''' </summary>
	Dim overcnt(6) As Integer

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		' Only the first qualifying instance becomes the default; once m_vb6FormDefInstance is
		' set, later instances skip this block and leave it untouched.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any exception from the entry-point lookup is swallowed, such as EntryPoint being
				' Nothing when the executing assembly has no entry point, so the default stays
				' unset and construction still reaches InitializeComponent.
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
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
		' Owned components are disposed only on an explicit Dispose call, when Disposing is True,
		' and not during finalization; the base form's Dispose runs in both cases.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	''' <summary>
	''' WithEvents lets handlers in the partial class attach to these controls through Handles
	''' clauses.
	''' </summary>
	Public WithEvents Timer2 As System.Windows.Forms.Timer
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	''' <summary>
	''' Controls ending in _5 form one set, with _cap_5 as that set's group box; the _4 and _3
	''' controls below follow the same naming, so the same role in another set differs only in its
	''' final digit.
	''' </summary>
	Public WithEvents _HScroll3_5 As System.Windows.Forms.HScrollBar
	Public WithEvents _HScroll2_5 As System.Windows.Forms.HScrollBar
	Public WithEvents _HScroll1_5 As System.Windows.Forms.HScrollBar
	Public WithEvents _VScroll1_5 As System.Windows.Forms.VScrollBar
	Public WithEvents _VScroll2_5 As System.Windows.Forms.VScrollBar
	Public WithEvents _HScroll4_5 As System.Windows.Forms.HScrollBar
	Public WithEvents _Check2_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_5 As System.Windows.Forms.CheckBox
	Public WithEvents _Picture1_5 As System.Windows.Forms.PictureBox
	Public WithEvents _Text1_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_5 As System.Windows.Forms.TextBox
	Public WithEvents _Label15_5 As System.Windows.Forms.Label
	Public WithEvents _Label16_5 As System.Windows.Forms.Label
	Public WithEvents _Label17_5 As System.Windows.Forms.Label
	Public WithEvents _Label18_5 As System.Windows.Forms.Label
	Public WithEvents _Label14_5 As System.Windows.Forms.Label
	Public WithEvents _Label13_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_5 As System.Windows.Forms.Label
	Public WithEvents _Label19_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label4_5 As System.Windows.Forms.Label
	Public WithEvents _Label5_5 As System.Windows.Forms.Label
	Public WithEvents _Label9_5 As System.Windows.Forms.Label
	Public WithEvents _Label3_5 As System.Windows.Forms.Label
	Public WithEvents _Label6_5 As System.Windows.Forms.Label
	Public WithEvents _Label8_5 As System.Windows.Forms.Label
	Public WithEvents _Label7_5 As System.Windows.Forms.Label
	Public WithEvents _cap_5 As System.Windows.Forms.GroupBox
	Public WithEvents _HScroll3_4 As System.Windows.Forms.HScrollBar
	Public WithEvents _HScroll2_4 As System.Windows.Forms.HScrollBar
	Public WithEvents _HScroll1_4 As System.Windows.Forms.HScrollBar
	Public WithEvents _VScroll1_4 As System.Windows.Forms.VScrollBar
	Public WithEvents _VScroll2_4 As System.Windows.Forms.VScrollBar
	Public WithEvents _HScroll4_4 As System.Windows.Forms.HScrollBar
	Public WithEvents _Check2_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_4 As System.Windows.Forms.CheckBox
	Public WithEvents _Picture1_4 As System.Windows.Forms.PictureBox
	Public WithEvents _Text1_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text2_4 As System.Windows.Forms.TextBox
	Public WithEvents _Label15_4 As System.Windows.Forms.Label
	Public WithEvents _Label16_4 As System.Windows.Forms.Label
	Public WithEvents _Label17_4 As System.Windows.Forms.Label
	Public WithEvents _Label18_4 As System.Windows.Forms.Label
	Public WithEvents _Label14_4 As System.Windows.Forms.Label
	Public WithEvents _Label13_4 As System.Windows.Forms.Label
	Public WithEvents _Label2_4 As System.Windows.Forms.Label
	Public WithEvents _Label19_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label4_4 As System.Windows.Forms.Label
	Public WithEvents _Label5_4 As System.Windows.Forms.Label
	Public WithEvents _Label9_4 As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents _Label6_4 As System.Windows.Forms.Label
	Public WithEvents _Label8_4 As System.Windows.Forms.Label
	Public WithEvents _Label7_4 As System.Windows.Forms.Label
	Public WithEvents _cap_4 As System.Windows.Forms.GroupBox
	Public WithEvents _HScroll3_3 As System.Windows.Forms.HScrollBar
	Public WithEvents _HScroll2_3 As System.Windows.Forms.HScrollBar
	Public WithEvents _HScroll1_3 As System.Windows.Forms.HScrollBar
	Public WithEvents _VScroll1_3 As System.Windows.Forms.VScrollBar
	Public WithEvents _VScroll2_3 As System.Windows.Forms.VScrollBar
	Public WithEvents _HScroll4_3 As System.Windows.Forms.HScrollBar
	Public WithEvents _Check2_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Check1_3 As System.Windows.Forms.CheckBox
	Public WithEvents _Picture1_3 As System.Windows.Forms.PictureBox
	Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text4_3 As System.Windows.Forms.TextBox
#End Region 
End Class
