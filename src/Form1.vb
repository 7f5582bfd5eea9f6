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
		windir = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
		mydir = windir & System.IO.Path.DirectorySeparatorChar
		form2obj = New Form2()
	End Sub

End Class
