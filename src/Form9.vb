' Lets the user pick a camera unit, a date range and a search mode, lists the matching recording
' files in a checked list, and converts the checked files to AVI one at a time. Command2 fills
' List1 together with the parallel name arrays srcfnm or libfnm. Command5 copies the checked
' entries into avifnm and starts Timer1. Timer1_Tick is a small state machine driven by the shared
' avistatus value: it prepares a file name, starts CapToAviConv, polls CapAviRtchk until that file
' ends, then moves to the next file or finishes. Settings such as selno, wrtmod, fpmod, bitfmtyp
' and the input and output directories live in module-level variables, which Load and the option
' handlers keep in step with the controls.
Option Strict Off
Option Explicit On

Friend Class Form9
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared instance handed out by DefInstance; it is replaced whenever the stored form has been
    ''' disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Form9
    ''' <summary>
    ''' True only while DefInstance is constructing a new form.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    ''' <summary>
    ''' Name of the file being converted, without its directory; set from avifnm for each file in
    ''' state 0 of Timer1_Tick.
    ''' </summary>
    Private capcnvfnm As String
    ''' <summary>
    ''' Output file name for the current conversion; built by extset in state 0 and joined to
    ''' capcnvavidir in states 1 and 2.
    ''' </summary>
    Private capcnvavi As String
    ''' <summary>
    ''' Source directory for conversions. It is copied from avidir when Command2 searches, so
    ''' conversion reads from the directory in effect at the last search.
    ''' </summary>
    Private capcnvfnmdir As String
    ''' <summary>
    ''' Output directory, set by Command5 after patheset and the existence check.
    ''' </summary>
    Private capcnvavidir As String
	''' <summary>
	''' Frame value passed to CapToAviConv; read from Combo4 when a conversion starts.
	''' </summary>
	Private capfram As Integer
	Private avicancel As Integer
	
	''' <summary>
	''' Result of the last run: 0 finished normally, 1 ended abnormally, 2 cancelled. State 3 of
	''' Timer1_Tick colours the log from this value.
	''' </summary>
	Private aviendsts As Integer
    ''' <summary>
    ''' Output directory for AVI files; it falls back to windir when aviotdir is empty at load.
    ''' </summary>
    Private cnvdir As String

    ''' <summary>
    ''' Returns the shared form, building a new one when none exists or the stored one is disposed,
    ''' so callers never get a disposed form back.
    ''' </summary>
    Public Shared Property DefInstance() As Form9
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Form9()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Form9)
            m_vb6FormDefInstance = Value
        End Set
    End Property

	''' <summary>
	''' When the start year changes, the day lists are rebuilt for the new month length, and the
	''' previously chosen start and end days are reselected by their text through combset.
	''' </summary>
	Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
		Dim Index As Short = Combo1.GetIndex(eventSender)
		Dim wifldo As String
		Dim wifldn As String

		' Only the first control of the array drives the day lists.
		If Index = 0 Then
			wifldo = _Combo3_0.Text
			wifldn = _Combo3_1.Text
			Call cmbdateset(_Combo1_0.Text, _Combo2_0.Text)
            combset(_Combo3_0, _Combo3_0.Items.Count, wifldo)
            combset(_Combo3_1, _Combo3_1.Items.Count, wifldn)
		End If
	End Sub
	
	
	''' <summary>
	''' Same rebuild as for the year, triggered by a change of start month; for example, moving to
	''' month 02 of a year divisible by 4 leaves 29 start days.
	''' </summary>
	Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
		Dim Index As Short = Combo2.GetIndex(eventSender)
		Dim wifldo As String
		Dim wifldn As String
		
		If Index = 0 Then
			wifldo = _Combo3_0.Text
			wifldn = _Combo3_1.Text
			Call cmbdateset(_Combo1_0.Text, _Combo2_0.Text)
            combset(_Combo3_0, _Combo3_0.Items.Count, wifldo)
            combset(_Combo3_1, _Combo3_1.Items.Count, wifldn)
		End If
		
	End Sub
	''' <summary>
	''' Lets the user pick a folder for the Text1 entry at the clicked index. GetDirName returns 0
	''' when a choice was made and leaves the chosen path in Text15; getdir is applied to that path
	''' before it is stored back in the text box.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim Index As Short = Command1.GetIndex(eventSender)
		Dim wdirna2 As String
		Dim selnam As String
        Dim omnam As String
		Dim envno As Integer
		selnam = "蓄積ファイル"
        omnam = "監視カメラ蓄積ファイル (*.CAP)" & vbLf & "*.CAP" & vbLf & "すべてのファイル (*.*)" & vbLf & "*.*" & vbLf
		envno = GetDirName(Text1(Index).Text, selnam, omnam, Text15.Handle.ToInt32)
		If envno = 0 Then
			wdirna2 = Text15.Text
		Else 
            ' The working drive and directory are reset to mydrv and mydir on the cancel path as
            ' well as after a successful pick.
            ChDrive(mydrv)
            ChDir(mydir)
			Exit Sub
		End If
		Text1(Index).Text = Module1.getdir(wdirna2)
        ChDrive(mydrv)
        ChDir(mydir)
	End Sub

	''' <summary>
	''' Same folder picker as Command1, but it reads from and writes to TextBox7.
	''' </summary>
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim wfnam As String
		Dim selnam As String
        Dim omnam As String
		Dim envno As Integer
        selnam = "蓄積ファイル"
        omnam = "監視カメラ蓄積ファイル (*.CAP)" & vbLf & "*.CAP" & vbLf & "すべてのファイル (*.*)" & vbLf & "*.*" & vbLf
		envno = GetDirName(TextBox7.Text, selnam, omnam, Text15.Handle.ToInt32)
		If envno = 0 Then
			wfnam = Text15.Text
		Else 
            ChDrive(mydrv)
            ChDir(mydir)
			Exit Sub
		End If
		TextBox7.Text = getdir(wfnam)
        ChDrive(mydrv)
        ChDir(mydir)
	End Sub
	
	''' <summary>
	''' Fills the controls from the shared settings and builds the year, month and day lists. It
	''' selects the first of the current month as the start day and today as the end day, and
	''' mirrors the mode variables onto the radio buttons.
	''' </summary>
	Private Sub Form9_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim curdat As String
		Dim i As Integer
		
        ' The six capjdir entries are shown in TextBox1 to TextBox6, in order.
        TextBox1.Text = capjdir(0)
        TextBox2.Text = capjdir(1)
        TextBox3.Text = capjdir(2)
        TextBox4.Text = capjdir(3)
        TextBox5.Text = capjdir(4)
        TextBox6.Text = capjdir(5)
		
        _Combo1_0.Items.Clear()
        ' Str adds a leading space, so Str(10000 + 2020) is " 12020" and Right(..., 4) gives
        ' "2020". The month list uses the same trick: Right(" 103", 2) gives "03".
        For i = 2020 To 2040
            _Combo1_0.Items.Add(Microsoft.VisualBasic.Right("00" & Str(10000 + i), 4))
        Next i
        ' ComboBox1 holds the end month, 01 to 12.
        ComboBox1.Items.Clear()
        For i = 1 To 12
            ComboBox1.Items.Add(Microsoft.VisualBasic.Right("00" & Str(100 + i), 2))
        Next i
        TextBox7.Text = aviindir
        ' An empty saved input directory falls back to windir for searches, while the text box
        ' still shows the empty value.
        If aviindir = "" Then
            avidir = windir
        Else
            avidir = aviindir
        End If
        ' The output text box shows deldir of aviotdir, while cnvdir keeps the raw value, or
        ' windir when that value is empty.
        Text5.Text = deldir(aviotdir)
        If aviotdir = "" Then
            cnvdir = windir
        Else
            cnvdir = aviotdir
        End If
        Me.Text = Me.Text & Prog_Title
		' A zero switch means no colour has been chosen yet. The current control colour is then
		' captured as an OLE colour and later reused to reset the log background.
		If formcolsw = 0 Then formcol = System.Drawing.ColorTranslator.ToOle(Me.BackColor)
		If backcolsw = 0 Then backcol = System.Drawing.ColorTranslator.ToOle(Text3.BackColor)

        ChDrive(mydrv)
        ChDir(mydir)
		' DateString has the form MM-dd-yyyy, so the year starts at position 7, the month at 1 and
		' the day at 4.
		curdat = DateString
		
		cyyyy = Mid(curdat, 7, 4)
		cmm = Mid(curdat, 1, 2)
		cdd = Mid(curdat, 4, 2)
		
		' The day lists must exist before combset can select the start and end days in them.
		Call cmbdateset(cyyyy, cmm)
        combset(Me._Combo1_0, Me._Combo1_0.Items.Count, cyyyy)
        combset(Me._Combo2_0, Me._Combo2_0.Items.Count, cmm)

        ' The default range runs from day 01 of the current month to today.
        combset(Me._Combo3_0, Me._Combo3_0.Items.Count, "01")
        combset(Me._Combo3_1, Me._Combo3_1.Items.Count, cdd)

        ' Combo4 defaults to 10, which is later read into capfram; Combo5 defaults to its 右下
        ' entry.
        combset(Me.Combo4, Me.Combo4.Items.Count, "10")
        combset(Me.Combo5, Me.Combo5.Items.Count, "右下")
		
		' Five library slots are reset here.
		For i = 0 To 4
			libno(i) = 0
			libfnm(i) = ""
		Next i
		
        ' IToJis receives selno + 1, so selno 0 builds the label from 1.
        Me.Text4.Text = IToJis(selno + 1, 1) & "号機"
        ' The end month starts out equal to the start month.
        Me.ComboBox1.Text = Me._Combo2_0.Text


        ' Setting Checked can fire the CheckedChanged handlers below. They write the same values
        ' back to wrtmod, bitfmtyp and fpmod, and for fpmod they also clear List1 and srcken.
        If wrtmod = 0 Then
            RadioButton11.Checked = True
        Else
            RadioButton12.Checked = True
        End If


        avicnvkn = 0
        If bitfmtyp = 4 Then
            RadioButton10.Checked = True
        ElseIf bitfmtyp = 3 Then
            Me.RadioButton9.Checked = True
        ElseIf bitfmtyp = 2 Then
            Me._Option2_1.Checked = True
        Else
            Me._Option2_0.Checked = True
        End If
        If avidayset = 0 Then
            Me.Check1.Checked = False
        Else
            Me.Check1.Checked = True
        End If
        If fpmod = 0 Then
            RadioButton7.Checked = True
        Else
            RadioButton8.Checked = True
        End If
        ' Checking RadioButton1 runs its handler, which sets selno to 0 after the label above was
        ' built.
        RadioButton1.Checked = True

        ' Cancel stays disabled until Command5 starts a conversion.
        Me.Command7.Enabled = False

        Me.Show()
    End Sub
    ''' <summary>
    ''' Works out the length of the start month from the year and month text, then refills both day
    ''' lists. February gets 29 days whenever the year is divisible by 4: 2024 Mod 4 = 0 gives 29,
    ''' and 2023 gives 28. Non-numeric text gives Val 0, which falls through to 31 days.
    ''' </summary>
    Private Sub cmbdateset(ByVal cy As String, ByVal cm As String)
        Dim nyr As Integer
        Dim nmn As Integer
        Dim mxdy As Integer
        Dim i, n As Integer

        nyr = Val(cy)
        nmn = Val(cm)
        If nmn = 4 Or nmn = 6 Or nmn = 9 Or nmn = 11 Then
            mxdy = 30
        ElseIf nmn = 2 Then
            n = nyr Mod 4
            If n = 0 Then
                mxdy = 29
            Else
                mxdy = 28
            End If
        Else
            mxdy = 31
        End If

        ' The start-day list is sized from the start year and month. The end-day list always holds
        ' 31 days, since the end month is chosen apart; the search cuts the end day to its month.
        Me._Combo3_0.Items.Clear()
        Me._Combo3_1.Items.Clear()
        For i = 1 To mxdy
            Me._Combo3_0.Items.Add(Microsoft.VisualBasic.Right("00" & Str(100 + i), 2))
            Me._Combo3_1.Items.Add(Microsoft.VisualBasic.Right("00" & Str(100 + i), 2))
        Next i
        For i = mxdy + 1 To 31
            Me._Combo3_1.Items.Add(Microsoft.VisualBasic.Right("00" & Str(100 + i), 2))
        Next i


    End Sub
	
	''' <summary>
	''' Advances the conversion state machine by one step on each tick.
	''' </summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		Dim cnvdat As String

		Dim filelen As Integer
		Dim cnvsts As Integer
        Dim wdate As Date
        Dim wtime As Date

        wdate = System.DateTime.Now
        wtime = System.DateTime.Now
		' The timer is stopped on entry and restarted only at the bottom, so state 3 ends the run
		' simply by exiting before the restart.
		Timer1.Enabled = False
        ' State 0 shows the counter and the name for avifnm(avicnt) and builds the output name.
        If avistatus = 0 Then
            Text7.Text = Str(avicnt + 1) & " 件"
            Text11.Text = avifnm(avicnt)
            ' With fpmod 1, the output name is the source stem followed by hzkset's text for the
            ' current year, month, day, hour and minute, then .AVI. Otherwise the stem takes only
            ' .AVI; for example, extset("ABC.CAP", ".AVI") gives "ABC.AVI".
            If fpmod = 1 Then
                Dim cnvfnm1 As String
                Dim ryyyy As Integer
                Dim rmm As Integer
                Dim rdd As Integer
                Dim rhh As Integer
                Dim rmin As Integer

                ryyyy = wdate.Year
                rmm = wdate.Month
                rdd = wdate.Day
                rhh = wtime.Hour
                rmin = wtime.Minute
                cnvfnm1 = hzkset(ryyyy, rmm, rdd, rhh, rmin)
                cnvfnm1 = cnvfnm1 & ".AVI"

                cnvdat = extset(avifnm(avicnt), cnvfnm1)
            Else
                cnvdat = extset(avifnm(avicnt), ".AVI")
            End If
            Text9.Text = cnvdat

            capcnvfnm = avifnm(avicnt)
            ' FileLen raises an error if the file is not found in capcnvfnmdir.
            filelen = Microsoft.VisualBasic.FileLen(Me.capcnvfnmdir & Me.capcnvfnm)
            Call msgdsp(avifnm(avicnt) & "変換開始 " & Str(filelen) & " Byte")
            ' Sizes are shown in thousands of bytes, truncated and right-aligned in eight
            ' characters: 1234567 bytes gives "    1234 KB ".
            Text12.Text = Microsoft.VisualBasic.Right("        " & Str(Fix(filelen / 1000)), 8) & " KB "

            capcnvavi = cnvdat
            avistatus = 1
            ' aviendsts restarts at 0 for each file; only the failure and cancel results in state
            ' 2 change it.
            aviendsts = 0	'ok end
        ElseIf avistatus = 1 Then
            ' State 1 starts the conversion, passing the form handle, Text8's handle, bitfmtyp,
            ' capfram and avidayno, then moves to polling.
            Dim src_file As String
            Dim obj_file As String

            src_file = capcnvfnmdir & capcnvfnm
            obj_file = capcnvavidir & capcnvavi
            cnvsts = CapToAviConv( _
                    DefInstance.Handle.ToInt32, src_file, obj_file, Text8.Handle.ToInt32, _
                    bitfmtyp, capfram, avidayno)
            avistatus = 2
        ElseIf avistatus = 2 Then
            cnvsts = CapAviRtchk()
            If cnvsts = 1 Then
                Dim obj_file As String
                obj_file = capcnvavidir & capcnvavi
                filelen = Microsoft.VisualBasic.FileLen(obj_file)
                Text10.Text = Microsoft.VisualBasic.Right("        " & Str(Fix(filelen / 1000)), 8) & " KB "
                Call msgdsp(avifnm(avicnt) & "変換終了" & Str(filelen) & " Byte")
                avicnt = avicnt + 1
                ' With three files, avicnvkn is 3; after the third file avicnt becomes 3 and the
                ' run moves to state 3.
                If avicnt < avicnvkn Then
                    avistatus = 0
                Else
                    avistatus = 3
                End If
            ElseIf cnvsts = 2 Then
                Call msgdsp(avifnm(avicnt) & "変換が異常終了しました")
                avicnt = avicnvkn
                avistatus = 3
                aviendsts = 1	'ng end
            ElseIf cnvsts = 3 Then
                Call msgdsp(avifnm(avicnt) & "変換を中止しました")
                avicnt = avicnvkn
                avistatus = 3
                aviendsts = 2	'cancel end
            End If
        ElseIf avistatus = 3 Then
            ' State 3 re-enables the same controls Command5 disabled and stops without restarting
            ' the timer.
            Me.Command7.Enabled = False
            Me.Command5.Enabled = True
            Me.Command6.Enabled = True
            Me.Command3.Enabled = True
            Me.Text5.Enabled = True
            Me.Frame1.Enabled = True
            Me.Frame2.Enabled = True
            Me.Frame3.Enabled = True
            Me.Frame4.Enabled = True
            Me.Frame5.Enabled = True
            Me.Button2.Enabled = True
            ' The message must come before the colour change. Appending text raises
            ' Text13_TextChanged, which resets the background, so a red or green result colour set
            ' first would be lost.
            Call msgdsp("AVIファイル変換終了")
            If aviendsts = 1 Then
                Me.Text13.BackColor = _
                    System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            ElseIf aviendsts = 2 Then
                Me.Text13.BackColor = _
                    System.Drawing.ColorTranslator.FromOle(RGB(0, 255, 0))
            End If
            Exit Sub
        End If
        Timer1.Enabled = True
        Exit Sub
    End Sub
    ''' <summary>
    ''' Appends a line of the form [time] message to the log box, taking the time from TimeString.
    ''' </summary>
    Public Sub msgdsp(ByVal msg As String)
        Me.Text13.Text = Me.Text13.Text & "[" & TimeString & "] " & msg & vbCrLf
        Exit Sub
    End Sub
    ''' <summary>
    ''' Returns s1 up to, but not including, its first dot, followed by s2. A name with no dot is
    ''' kept whole, and an empty s1 gives an empty result whatever s2 is. Only the first dot counts,
    ''' so "A.B.CAP" with ".AVI" gives "A.AVI".
    ''' </summary>
    Public Function extset(ByVal s1 As String, ByVal s2 As String)
        Dim s3, ky As String
        Dim i As Integer
        If Len(s1) = 0 Then
            extset = ""
            Exit Function
        End If
        s3 = ""
        For i = 1 To Len(s1)
            ky = Mid(s1, i, 1)
            If ky = "." Then Exit For
            s3 = s3 & ky
        Next
        s3 = s3 & s2
        extset = s3
        Exit Function
    End Function
	
	''' <summary>
	''' Closing this form by any route re-enables Form1.
	''' </summary>
	Private Sub Form9_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Form1.DefInstance.Enabled = True
    End Sub
	
	''' <summary>
	''' Searches the input directory for the selected unit and date range and fills List1. Its row
	''' order matches srcfnm or libfnm, so Command5 can map checked rows back to file names.
	''' </summary>
	Private Sub Command2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
		Dim ret As Integer
		Dim fsiz As Integer
		Dim disfn1 As String
		Dim disfn2 As String
        Dim disfn3 As String
		Dim dirbuf As String
		Dim wstryr As Integer
        Dim wstrmo As Integer
        Dim wstrdy As Integer
		Dim wendyr As Integer
		Dim wendmo As Integer
		Dim wenddy As Integer
		Dim chgsw As Integer
		Dim i As Integer
		Dim c As Integer
		Dim disfn As String
        Dim selnam As String
        Dim endsw As Integer

        disfn1 = ""
        ' A non-empty TextBox7 must name an existing directory, which then replaces the saved
        ' input directory.
        If TextBox7.Text <> "" Then
            disfn = TextBox7.Text
            If Not System.IO.Directory.Exists(disfn) Then
                MsgBox("検索する[" & disfn & "]がデレクトリがありません")
                Exit Sub
            Else
                aviindir = setdir(disfn)
                avidir = aviindir
            End If
        End If
        Me.Text11.Text = ""
        Me.Text12.Text = ""
        Me.Text9.Text = ""
        Me.Text10.Text = ""
        Me.Text6.Text = ""
        Me.Text7.Text = ""
        selnam = IToJis(selno + 1, 1) & "号機 "
        wstryr = Val(Me._Combo1_0.Text)
        wstrmo = Val(Me._Combo2_0.Text)
        wstrdy = Val(Me._Combo3_0.Text)
        wendmo = Val(ComboBox1.Text)
        wenddy = Val(Me._Combo3_1.Text)
        ' The range may wrap past the end of the year. The end year becomes the next year when the
        ' end month is earlier, or when the month is the same and the end day is earlier. For
        ' example, a start of 12/20 and an end of 01/05 give an end year one above the start year.
        wendyr = wstryr
        If wstrmo > wendmo Then
            wendyr = wstryr + 1
        ElseIf wstrmo = wendmo And wstrdy > wenddy Then
            wendyr = wstryr + 1
        End If
        ' dayset is applied to both ends before the walk, each with its own year.
        wstrdy = dayset(wstryr, wstrmo, wstrdy)
        wenddy = dayset(wendyr, wendmo, wenddy)

        Text13.BackColor = System.Drawing.ColorTranslator.FromOle(backcol)
        Text13.Text = ""
        dirbuf = avidir
        ' The conversion source directory is fixed to this search's directory.
        capcnvfnmdir = avidir

        endsw = 0
        ' fpmod 0 walks the dates; fpmod 1 queries six library slots instead.
        If fpmod = 0 Then 'file display from file 
            If wrtmod = 1 Then
                Call msgdsp(selnam & "日単位の保存ファイル検索開始")
            Else
                Call msgdsp(selnam & "時間単位の保存ファイル検索開始")
            End If
            List1.Items.Clear()
            flkn = 0

            ' The loop ends only when the current date equals the end date after that day's files
            ' are listed, or when 100 files have been found.
            chgsw = 0
            i = wenddy
            Do While chgsw = 0
                ' wrtmod 1 asks filedsp for one file per day. Otherwise filedsp_h is asked once
                ' for each hour from 0 to 23, so one day can add up to 24 rows.
                If wrtmod = 1 Then
                    ret = filedsp(selno, dirbuf, wstryr, wstrmo, wstrdy, disfn1)
                    If ret = 1 Then
                        ' Row text is a three-character index counted from 1, then the name and
                        ' the size in KB; the fifth row starts with "  5".
                        srcfnm(flkn) = disfn1
                        fsiz = FileLen(dirbuf & disfn1)
                        disfn2 = Microsoft.VisualBasic.Right("        " & Str(Fix(fsiz / 1000)), 8) & " KB"
                        disfn3 = Microsoft.VisualBasic.Right("   " & Str(flkn + 1), 3) & " " & srcfnm(flkn) & disfn2
                        List1.Items.Add(disfn3)
                        flkn = flkn + 1
                        ' The list is capped at 100 entries; reaching the cap stops the search and
                        ' marks the log red.
                        If flkn >= 100 Then
                            chgsw = 1
                            endsw = 1
                            Exit Do
                        End If
                    End If
                Else
                    For c = 0 To 23
                        ret = filedsp_h(selno, dirbuf, wstryr, wstrmo, wstrdy, c, disfn1)
                        If ret = 1 Then
                            srcfnm(flkn) = disfn1
                            fsiz = FileLen(dirbuf & disfn1)
                            disfn2 = Microsoft.VisualBasic.Right("        " & Str(Fix(fsiz / 1000)), 8) & " KB"
                            disfn3 = Microsoft.VisualBasic.Right("   " & Str(flkn + 1), 3) & " " & srcfnm(flkn) & disfn2
                            List1.Items.Add(disfn3)
                            flkn = flkn + 1
                            If flkn >= 100 Then
                                chgsw = 1
                                endsw = 1
                                Exit Do
                            End If
                        End If
                    Next c
                End If
                If wstryr = wendyr And wstrmo = wendmo And wstrdy = wenddy Then
                    chgsw = 1
                    Exit Do
                End If
                ' hzukp is called with the current date after each day is listed.
                Call hzukp(wstryr, wstrmo, wstrdy)
            Loop

            ' srcken records how many rows are valid for Command5.
            srcken = flkn
            Text3.Text = Str(srcken) & " 件"			
            If endsw = 0 Then
                If wrtmod = 1 Then
                    Call msgdsp(selnam & "日単位の保存ファイル検索終了" & Text3.Text)
                Else
                    Call msgdsp(selnam & "時間単位の保存ファイル検索終了" & Text3.Text)
                End If
            Else
                Call msgdsp(selnam & "検索ファイルが100件を以上です" & Text3.Text)
                ' The colour is set after the message so that TextChanged does not clear it.
                Me.Text13.BackColor = _
                    System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            End If
        Else
            Call msgdsp("録画ファイル検索開始")
            List1.Items.Clear()
            flkn = 0

            ' Library mode queries libdspSub for slots 0 to 5 and stores each hit in libfnm at the
            ' next row index.
            For c = 0 To 5
                ret = libdspSub(dirbuf, c, disfn1)
                If ret = 1 Then
                    libfnm(flkn) = disfn1
                    fsiz = FileLen(dirbuf & disfn1)
                    disfn2 = Microsoft.VisualBasic.Right("        " & Str(Fix(fsiz / 1000)), 8) & " KB"
                    disfn3 = Microsoft.VisualBasic.Right("   " & Str(flkn + 1), 3) & " " & libfnm(flkn) & disfn2
                    List1.Items.Add(disfn3)
                    flkn = flkn + 1
                End If
            Next c
            srcken = flkn
            Text3.Text = Str(srcken) & " 件"
            Call msgdsp("録画ファイル検索終了" & Text3.Text)
        End If
	End Sub
	
	
	Private Sub _Command9_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Command9_0.Click
        Dim i As Integer
        For i = 0 To Me.List1.Items.Count - 1
            List1.SetItemChecked(i, True)
        Next
    End Sub
	
	
	Private Sub _Command9_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Command9_1.Click
        Dim i As Integer
        For i = 0 To Me.List1.Items.Count - 1
            List1.SetItemChecked(i, False)
        Next
    End Sub
	
	''' <summary>
	''' Picks the input directory in the same way as Command1 and also stores it in aviindir and
	''' avidir straight away.
	''' </summary>
	Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim wdirna2 As String
        Dim selnam As String
        Dim omnam As String
        Dim envno As Integer
        selnam = "録画ファイル"
        omnam = "監視カメラ録画ファイル (*.CAP)" & vbLf & "*.CAP" & vbLf & "すべてのファイル (*.*)" & vbLf & "*.*" & vbLf
        envno = GetDirName(TextBox7.Text, selnam, omnam, Text15.Handle.ToInt32)
        If envno = 0 Then
            wdirna2 = Text15.Text
        Else
            ChDrive(mydrv)
            ChDir(mydir)
            Exit Sub
        End If
        TextBox7.Text = getdir(wdirna2)
        aviindir = TextBox7.Text
        avidir = aviindir
        ChDrive(mydrv)
        ChDir(mydir)
    End Sub
	
	''' <summary>
	''' Picks the output directory and stores it in aviotdir and cnvdir.
	''' </summary>
	Private Sub Command6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command6.Click
		Dim wfnam As String
		Dim selnam As String
        Dim omnam As String
		Dim envno As Integer
        selnam = "蓄積ファイル"
        omnam = "監視カメラ蓄積ファイル (*.CAP)" & vbLf & "*.CAP" & vbLf & "すべてのファイル (*.*)" & vbLf & "*.*" & vbLf
		envno = GetDirName(Text5.Text, selnam, omnam, Text15.Handle.ToInt32)
		If envno = 0 Then
			wfnam = Text15.Text
		Else 
            ChDrive(mydrv)
            ChDir(mydir)
			Exit Sub
		End If
		Text5.Text = Module1.getdir(wfnam)
        aviotdir = Text5.Text
        cnvdir = aviotdir
        ChDrive(mydrv)
        ChDir(mydir)
	End Sub
	
	''' <summary>
	''' CapAviCancel is called only when the user answers Yes; the running batch then ends when the
	''' polling in Timer1_Tick reports status 3.
	''' </summary>
	Private Sub Command7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command7.Click
		Dim ret As Integer

		ret = MsgBox("AVI変換処理を中止しますか", MsgBoxStyle.YesNo)
		If ret = MsgBoxResult.Yes Then
			ret = CapAviCancel()
		End If
		avicancel = 1
    End Sub
	
	''' <summary>
	''' Validates both directories, collects the checked rows into avifnm, checks the output
	''' directory and starts Timer1 in state 0.
	''' </summary>
	Private Sub Command5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command5.Click
        Dim kennos As Integer
        Dim fnam2 As String
        Dim disfn As String
        Dim ridx As Integer

        If Me.TextBox7.Text <> "" Then
            disfn = Me.TextBox7.Text
            If Not System.IO.Directory.Exists(disfn) Then
                MsgBox("録画[" & disfn & "]がデレクトリがありません")
                Exit Sub
            Else
                aviindir = setdir(disfn)
                avidir = aviindir
            End If
        End If
        If Text5.Text <> "" Then
            disfn = Text5.Text
            If Not System.IO.Directory.Exists(disfn) Then
                MsgBox("ＡＶＩ出力先" & disfn & "]がデレクトリがありません")
                Exit Sub
            Else
                aviotdir = setdir(disfn)
                cnvdir = aviotdir
            End If
        End If
		avicancel = 0
        Me.Text11.Text = ""
        Me.Text12.Text = ""
        Me.Text9.Text = ""
        Me.Text10.Text = ""
        Me.Text6.Text = ""
        Me.Text7.Text = ""

        Me.Text13.BackColor = System.Drawing.ColorTranslator.FromOle(backcol)
        ' srcken 0 means there is no search result, so nothing can be read from List1.
        If srcken = 0 Then
            MsgBox("変換するファイルが有りません")
            Exit Sub
        End If
        avicnvkn = 0
        ' Checked rows are copied in order into avifnm with no gaps. Row i maps to srcfnm(i) or
        ' libfnm(i) according to fpmod, and the mode handlers clear the list on a mode switch. For
        ' example, checking rows 1 and 4 fills avifnm(0) and avifnm(1) and sets avicnvkn to 2.
        For ridx = 0 To srcken - 1
            If (List1.GetItemChecked(ridx)) = True Then
                If fpmod = 0 Then
                    avifnm(avicnvkn) = srcfnm(ridx)
                Else
                    avifnm(avicnvkn) = libfnm(ridx)
                End If
                avicnvkn = avicnvkn + 1
            End If
        Next ridx
        If avicnvkn = 0 Then
            MsgBox("変換するファイルが有りません")
            Exit Sub
        End If
        '---------------------------------------
        fnam2 = cnvdir
        ' An empty output directory falls back to windir. patheset forms the path, and a dirchk_sb
        ' result of 0 stops the start.
        If fnam2 = "" Then fnam2 = windir
        fnam2 = patheset(fnam2)
        kennos = dirchk_sb(fnam2)
        If kennos = 0 Then
            MsgBox(fnam2 & " 画像集計用デレクトリが有りません")
            Exit Sub
        End If
        ' When Check1 is on, avidayno is the value combget1 returns for Combo5's text; otherwise
        ' it is 0.
        If avidayset = 1 Then
            avidayno = combget1(Combo5, Combo5.Items.Count, Combo5.Text)
        Else
            avidayno = 0
        End If

        capcnvavidir = fnam2


        
        ' These controls stay disabled until state 3 of Timer1_Tick re-enables the same set.
        Me.Command7.Enabled = True
        Me.Command5.Enabled = False
        Me.Command6.Enabled = False
        Me.Command3.Enabled = False
        Me.Text5.Enabled = False
        Me.Frame1.Enabled = False
        Me.Frame2.Enabled = False
        Me.Frame3.Enabled = False
        Me.Frame4.Enabled = False
        Me.Frame5.Enabled = False
        Me.Button2.Enabled = False
        capfram = Val(Me.Combo4.Text)
        Me.Text6.Text = Str(avicnvkn) & " 件"
        ' The log is cleared before the start message. The timer then ticks every 500 ms, starting
        ' from state 0 with the counter at 0.
        Me.Text13.Text = ""			
        Call msgdsp("AVIファイル変換開始")
        avistart = 0
        avistatus = 0	'start kaisi
        avicnt = 0
        Timer1.Interval = 500
		Timer1.Enabled = True

    End Sub
	
	''' <summary>
	''' Saves the directory text boxes to the shared settings as typed and restores the working
	''' directory. It then re-enables Form1 and closes and disposes this form, so DefInstance builds
	''' a fresh form next time.
	''' </summary>
	Private Sub Command3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command3.Click
        Dim disfn As String
        If Me.TextBox7.Text <> "" Then
            disfn = Me.TextBox7.Text
            aviindir = setdir(disfn)
            avidir = aviindir
        End If
        If Text5.Text <> "" Then
            disfn = Text5.Text
            aviotdir = setdir(disfn)
            cnvdir = aviotdir
        End If

        ChDrive(mydrv)
        ChDir(mydir)
        Me.Visible = False
        Form1.DefInstance.Enabled = True
        Me.Close()
        Me.Dispose()
    End Sub
	
	''' <summary>
	''' Any change to the log resets its background to backcol, which is why result colours are set
	''' after the last message.
	''' </summary>
	Private Sub Text13_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text13.TextChanged
        Me.Text13.BackColor = _
                System.Drawing.ColorTranslator.FromOle(backcol)
    End Sub
	
	''' <summary>
	''' Each format option writes its own bitfmtyp value: 1 here, and 2, 3 and 4 for the others,
	''' matching the mapping Load uses to pick the option.
	''' </summary>
	Private Sub _Option2_0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Option2_0.CheckedChanged
        If _Option2_0.Checked Then
            bitfmtyp = 1
        End If

    End Sub
	
	Private Sub _Option2_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Option2_1.CheckedChanged
        If _Option2_1.Checked Then
            bitfmtyp = 2
        End If
    End Sub
	
	''' <summary>
	''' Switching to date search enables the date pickers and GroupBox1 and drops the old results,
	''' so no row can be mapped to the other name array.
	''' </summary>
	Private Sub RadioButton7_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked Then
            fpmod = 0
            Me._Combo1_0.Enabled = True
            Me._Combo2_0.Enabled = True
            Me._Combo3_0.Enabled = True
            Me.ComboBox1.Enabled = True
            Me._Combo3_1.Enabled = True
            Me.GroupBox1.Enabled = True
            List1.Items.Clear()
            srcken = 0
            Me.Text3.Text = ""
        End If
    End Sub
	
	''' <summary>
	''' Library mode disables the date controls and likewise clears the list and srcken.
	''' </summary>
	Private Sub RadioButton8_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked Then
            fpmod = 1
            Me._Combo1_0.Enabled = False
            Me._Combo2_0.Enabled = False
            Me._Combo3_0.Enabled = False
            Me.ComboBox1.Enabled = False
            Me._Combo3_1.Enabled = False
            Me.GroupBox1.Enabled = False
            List1.Items.Clear()
            srcken = 0
            Me.Text3.Text = ""
        End If
    End Sub
	
	Private Sub RadioButton9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked Then
            bitfmtyp = 3
        End If
    End Sub
	
	Private Sub RadioButton10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked Then
            bitfmtyp = 4
        End If
    End Sub
	
	''' <summary>
	''' CheckState is 0 when unchecked and 1 when checked; Command5 tests for avidayset = 1.
	''' </summary>
	Private Sub Check1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckedChanged
        avidayset = Check1.CheckState
	End Sub
	
	
	''' <summary>
	''' RadioButton1 to RadioButton6 set selno to 0 through 5.
	''' </summary>
	Private Sub RadioButton1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            selno = 0
        End If
    End Sub
	
	Private Sub RadioButton2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            selno = 1
        End If
    End Sub
	
	Private Sub RadioButton3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            selno = 2
        End If
    End Sub
	
	Private Sub RadioButton4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then
            selno = 3
        End If
    End Sub
	
	Private Sub RadioButton5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then
            selno = 4
        End If
    End Sub
	
	Private Sub RadioButton6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then
            selno = 5
        End If
    End Sub
	
	''' <summary>
	''' wrtmod 0 selects the per-hour lookups in Command2; 1 selects one lookup per day.
	''' </summary>
	Private Sub RadioButton11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked Then
            wrtmod = 0
        End If
    End Sub
	
	Private Sub RadioButton12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked Then
            wrtmod = 1
        End If
    End Sub
	
	''' <summary>
	''' Clicking the log clears a red or green result colour.
	''' </summary>
	Private Sub Text13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text13.Click
        Me.Text13.BackColor = _
                System.Drawing.ColorTranslator.FromOle(backcol)
    End Sub
	

	''' <summary>
	''' Passes form2obj to IniFileWrt.
	''' </summary>
	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call IniFileWrt(form2obj)
    End Sub
End Class
