' Runs a six-camera capture panel. On load it restores settings through IniFileRd into Form2 and
' the per-camera globals, opens the bitmap map view and binds each picture box to a display slot.
' Starting copies Form2's choices into the per-camera arrays and turns on Timer1, whose ticks add
' up elapsed time per camera and call capget once a camera's period is reached. capget grabs,
' edits, shows, sends and records one frame. Stopping clears capexe, so neither the timer nor a
' picture click captures. Timer2 starts and stops capture at scheduled times, and Timer3 starts it
' once after load.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public MainMenu1 As System.Windows.Forms.MainMenu

	Private Shared m_vb6FormDefInstance As Form1
	Private Shared m_InitializingDefInstance As Boolean

	Private capdsw As Integer
	Private edevnt As Integer

	Private capstsw1 As Integer
	Private capstsw2 As Integer
	Private Botn1arry() As System.Windows.Forms.Button

	''' <summary>
	''' Lazily creates the shared form, and creates a new one again if the old one was disposed, so
	''' callers always get a live instance.
	''' </summary>
	Public Shared Property DefInstance() As Form1
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' Stays True only while the constructor runs, which marks that construction as
				' coming from this property.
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

	''' <summary>
	''' The program folder becomes windir, and mydir is the same folder with a trailing separator.
	''' Settings are then loaded before any camera panel or timer is used.
	''' </summary>
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short
		Dim inird As Boolean
		windir = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
		mydir = windir & System.IO.Path.DirectorySeparatorChar
		form2obj = New Form2()
		inird = IniFileRd(form2obj)
		ChkBox2arry = New System.Windows.Forms.CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6}
		For i = 0 To 5
			' When the ini file was read, the saved values fill the panel controls. Otherwise the
			' panel's default control values are copied into the globals, so both end up matching
			' either way.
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
		' The map view must be open before each picture handle is registered with BitDispWindSet
		' and before any capture writes into it.
		Call Bmp_Mapview_Open(vbdxver, vbdxrev)
		For i = 0 To 5
			Call BitDispWindSet(i, Picture1(i).Handle.ToInt32)
		Next
		Timer2.Enabled = True
		' Timer2 always runs to watch the schedule. Timer3 only runs when automatic start is set,
		' and it fires a single start.
		If atstsw = 1 Then Timer3.Enabled = True
	End Sub

	''' <summary>
	''' Shows each camera's settings from form2obj in its panel, and the pictures of the cameras
	''' in use.
	''' </summary>
	Private Sub capdspset()
		Dim i As Short
		For i = 0 To 5
			Text4(i).Text = form2obj.Text1(i).Text
			Text2(i).Text = form2obj.Text2(i).Text
			Label5(i).Text = form2obj.Combo2(i).Text
			Label9(i).Text = form2obj.Combo5(i).Text
			capjdir(i) = form2obj.Text1(i).Text
			If capsw(i) = 1 Then Picture1(i).Visible = True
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

	''' <summary>
	''' Captures camera i: a frame, 加工 and 色調 when checked, shown in its picture, sent and
	''' recorded.
	''' </summary>
	Private Sub capget(ByVal i As Short)
		Dim ret As Integer
		Dim recdir As String
		Dim recfnm As String = ""
		Dim capdt As Date = Now
		Call PreViewFmtSet(capfmt(i), capcmp(i))
		' capusb(i) is set to i by Command4, so camera i reads its own map view slot.
		Call WriteMapView(capusb(i))
		' The panel is read again on every capture, so slider or box changes made while running
		' apply to the next frame.
		Call edtget(i)
		If edtsw(i) = 1 Then Call BmpScalConv(edtrgn(i), edtzom(i))
		If colsw(i) = 1 Then Call BmpColChange(edtbrt(i), edtred(i), edtgrn(i), edtbre(i))
		Call BmpDisp(i)
		' The same timestamp text is later passed to JpgWrtLib with the recorded frame.
		Text1(i).Text = Format(capdt, "yyyy/MM/dd HH:mm:ss")
		If capsndsw(i) = 1 Then Call BmpSend(i, sndmod)
		If recmode(i) = 1 Then
			recdir = aviindir
			' An empty recording folder falls back to the program folder.
			If recdir = "" Then recdir = windir
			recdir = setdir(recdir)
			' The camera's recording file of this hour or day, else a new one.
			If wrtmod = 0 Then
				ret = filedsp_h(i, recdir, Year(capdt), Month(capdt), VB.Day(capdt), Hour(capdt), recfnm)
			Else
				ret = filedsp(i, recdir, Year(capdt), Month(capdt), VB.Day(capdt), recfnm)
			End If
			' A return of 0 means no file was found, so a new name is built. For i=2, Str(12)
			' gives " 12", and its last character "2" makes the name start with WEBSAV2.
			If ret = 0 Then
				recfnm = "WEBSAV" & VB.Right(Str(10 + i), 1) & hzkset(Year(capdt), Month(capdt), VB.Day(capdt), Hour(capdt), Minute(capdt)) & ".cap"
			End If
			Call JpgWrtLib(recdir & recfnm, i, Text1(i).Text, jpgqual)
		End If
	End Sub

	''' <summary>
	''' Start. Each camera's settings are taken from Form2 at this moment, so edits made in Form2
	''' only take effect on the next start.
	''' </summary>
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Dim i As Short
		Dim cmb As System.Windows.Forms.ComboBox
		For i = 0 To 5
			capsw(i) = form2obj.Check1(i).CheckState
			capsndsw(i) = form2obj.Check2(i).CheckState
			Path(i) = setdir(form2obj.Text2(i).Text)
			' Val returns 0 for text that isn't numeric, and a period of 0 makes Timer1 capture
			' that camera on every tick.
			captset(i) = Val(form2obj.Combo3(i).Text)
			cmb = form2obj.Combo2(i)
			capfmt(i) = combget1(cmb, cmb.Items.Count, cmb.Text)
			cmb = form2obj.Combo5(i)
			capcmp(i) = combget1(cmb, cmb.Items.Count, cmb.Text)
			capusb(i) = i
			' Counters restart at 0, so the first capture comes one full period after start.
			captcnt(i) = 0
			' Only cameras switched on in Form2 take part.
			capexe(i) = capsw(i)
		Next
		Call capdspset()
		Timer1.Enabled = True
		Command4.Enabled = False
		Command1.Enabled = True
	End Sub

	''' <summary>
	''' Stop. It only stops the timer and clears capexe, leaving the settings in place for the next
	''' start.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim i As Short
		Timer1.Enabled = False
		For i = 0 To 5
			capexe(i) = 0
		Next
		Command4.Enabled = True
		Command1.Enabled = False
	End Sub

	''' <summary>
	''' Each tick adds Timer1.Interval to the camera's counter. With an interval of 1000 and captset
	''' 5000, the counter reaches 5000 on the fifth tick, resets and captures, so each camera keeps
	''' its own period.
	''' </summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		Dim i As Short
		For i = 0 To 5
			If capexe(i) = 1 Then
				captcnt(i) = captcnt(i) + Timer1.Interval
				If captcnt(i) >= captset(i) Then
					captcnt(i) = 0
					Call capget(i)
				End If
			End If
		Next
	End Sub

	''' <summary>
	''' A manual capture of one camera, allowed only while that camera is running.
	''' </summary>
	Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click
		Dim Index As Short = Picture1.GetIndex(eventSender)
		If capexe(Index) = 1 Then Call capget(Index)
	End Sub

	''' <summary>
	''' Clicking these labels puts the matching slider back to a fixed value or to its end.
	''' </summary>
	Private Sub Label2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label2.Click
		Dim Index As Short = Label2.GetIndex(eventSender)
		HScroll1(Index).Value = 10
	End Sub

	Private Sub Label13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label13.Click
		Dim Index As Short = Label13.GetIndex(eventSender)
		HScroll2(Index).Value = 10
	End Sub

	Private Sub Label14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label14.Click
		Dim Index As Short = Label14.GetIndex(eventSender)
		HScroll3(Index).Value = 10
	End Sub

	Private Sub Label19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label19.Click
		Dim Index As Short = Label19.GetIndex(eventSender)
		HScroll4(Index).Value = 18
	End Sub

	Private Sub Label18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label18.Click
		Dim Index As Short = Label18.GetIndex(eventSender)
		VScroll2(Index).Value = VScroll2(Index).Minimum
	End Sub

	Private Sub Label17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label17.Click
		Dim Index As Short = Label17.GetIndex(eventSender)
		VScroll2(Index).Value = VScroll2(Index).Maximum
	End Sub

	Private Sub Label16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label16.Click
		Dim Index As Short = Label16.GetIndex(eventSender)
		VScroll1(Index).Value = VScroll1(Index).Minimum
	End Sub

	Private Sub Label15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label15.Click
		Dim Index As Short = Label15.GetIndex(eventSender)
		VScroll1(Index).Value = VScroll1(Index).Maximum
	End Sub

	''' <summary>
	''' The time is matched to the minute, so a check can succeed on several ticks within that
	''' minute. The Timer1.Enabled tests let it start only when stopped and stop only when running.
	''' If the start and end times are equal, starting takes priority.
	''' </summary>
	Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
		If attmsw = 1 Then
			If Hour(Now) = atsthh And Minute(Now) = atstmm And Not Timer1.Enabled Then
				Call Command4_Click(Command4, New System.EventArgs())
			ElseIf Hour(Now) = atedhh And Minute(Now) = atedmm And Timer1.Enabled Then
				Call Command1_Click(Command1, New System.EventArgs())
			End If
		End If
	End Sub

	''' <summary>
	''' It turns itself off first, so the automatic start happens only once.
	''' </summary>
	Private Sub Timer3_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer3.Tick
		Timer3.Enabled = False
		Call Command4_Click(Command4, New System.EventArgs())
	End Sub

	''' <summary>
	''' Capture is stopped before the settings dialog opens, because the dialog changes Form2 values
	''' that a new start reads.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click, menuret.Click
		Call Command1_Click(Command1, New System.EventArgs())
		form2obj.ShowDialog()
	End Sub

	''' <summary>
	''' Capture and both timers stop before the map view is closed, so no tick uses the map view
	''' after it is closed.
	''' </summary>
	Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		Call Command1_Click(Command1, New System.EventArgs())
		Timer2.Enabled = False
		Timer3.Enabled = False
		Call Bmp_Mapview_Close()
	End Sub

	Private Sub Verdisp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Verdisp.Click
		MsgBox(capdspver, MsgBoxStyle.Information, Prog_Title)
	End Sub

	Private Sub menuhdisp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles menuhdisp.Click
		Call HelpDisp(eventSender, eventArgs, Me)
	End Sub

End Class
