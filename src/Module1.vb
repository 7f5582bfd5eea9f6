Option Explicit On

Module Module1
    Public form1ex As Integer = 0
    Public form2ex As Integer = 0
    Public form3ex As Integer = 0
    Public form4ex As Integer = 0
    Public form5ex As Integer = 0
    Public form6ex As Integer = 0
    Public form7ex As Integer = 0
    Public form8ex As Integer = 0
    Public form9ex As Integer = 0
    Public vbdxver As Integer = 5
    Public vbdxrev As Integer = 1
    ''' <summary>
    ''' Each entry is used as a folder prefix with file names appended directly (BmpSend builds
    ''' Path(idx) &amp; "cap.ctl"), so it has to end with a backslash, the form that setdir and
    ''' patheset produce.
    ''' </summary>
    Public Path(6) As String
    Public capusb(6) As Integer
    Public capsndsw(6) As Integer
    Public capsw(6) As Integer
    Public capfmt(6) As Integer
    Public capcmp(6) As Integer
    Public capexe(6) As Integer
    Public captset(6) As Integer
    Public captcnt(6) As Integer
    Public capfrm(6) As Integer
    ''' <summary>
    ''' Arrays declared with (6) have slots 0 to 6. IniFileWrt and IniFileRd save and load only
    ''' slots 0 to 5 of the edt and colsw arrays.
    ''' </summary>
    Public edtrgn(6) As Integer
    Public edtzom(6) As Integer
    Public edtbrt(6) As Integer
    Public edtred(6) As Integer
    Public edtbre(6) As Integer
    Public edtgrn(6) As Integer
    Public edtsw(6) As Integer
    Public colsw(6) As Integer
    Public vbnetdxstsw As Integer = 0
    ''' <summary>
    ''' The six slots 0 to 5 are saved on one settings line, after sndmod, jpgqual and safemode.
    ''' </summary>
    Public recmode(5) As Integer
    Public avifnm(400) As String
    Public capjdir(6) As String
    Public libfnm(5) As String
    Public libno(5) As Byte

    Public Const CB_SETCURSEL As Short = &H14ES
    Declare Function SendMessageA Lib "user32" (ByVal hwnd As Integer, ByVal msg As Integer, ByVal wpara As Integer, ByVal lpara As Integer) As Integer
    Declare Function SetWindowText Lib "user32" Alias "SetWindowTextA" (ByVal hwnd As Integer, ByVal yxy As String) As Integer

    Declare Function GetTempDir Lib "capdxdll" Alias "GetTempDir" (ByVal wnd As Integer) As Integer
    Declare Function StartExec_Set Lib "capdxdll" (ByVal ver As Integer, ByVal rev As Integer) As Integer
    Declare Function EndExec_Set Lib "capdxdll" () As Integer
    Declare Function Get_Exec_Mode Lib "capdxdll" (ByVal ver As Integer, ByVal rev As Integer) As Integer
    Declare Function BmptoJpgConvert Lib "capdxdll" (ByVal qualty As Integer) As Integer
    Declare Function BitMapOpen Lib "capdxdll" (ByVal cwnd As Integer, ByVal bmpfnm As String) As Integer
    Declare Function BitMapClose Lib "capdxdll" () As Integer
    Declare Function BmpFileDisp Lib "capdxdll" (ByVal dspno As Integer, ByVal bfnm As String) As Integer
    Declare Function BitDispWindReset Lib "capdxdll" (ByVal dpno As Integer) As Integer
    Declare Function BmpDispReset Lib "capdxdll" (ByVal dpno As Integer) As Integer
    Declare Function BmpDispCopy Lib "capdxdll" (ByVal fno As Integer, ByVal tno As Integer) As Integer
    Declare Function ClickMessageSend Lib "capdxdll" Alias "ClickMessageSend" (ByVal wnd As Integer) As Integer
    Declare Function SetBitMapView Lib "capdxdll" () As Integer
    Declare Function ClsBitMapView Lib "capdxdll" Alias "ClsBitMapView" () As Integer
    Declare Function LokBitMapView Lib "capdxdll" () As Integer
    Declare Function UlkBitMapView Lib "capdxdll" () As Integer
    Declare Function GetUsbDevice Lib "usbdxdll.dll" Alias "GetUsbDevice" () As Integer
    Declare Function GetUsbName Lib "usbdxdll.dll" Alias "GetUsbName" (ByVal no As Integer, ByVal bf() As Byte) As Integer
    Declare Function DspComboChk Lib "usbdxdll.dll" Alias "DspComboChk" (ByVal wnd As Integer, ByVal idx As String) As Integer
    Declare Function DspComboGet Lib "usbdxdll.dll" Alias "DspComboGet" (ByVal wnd As Integer, ByVal idx As String) As Integer
    Declare Function GetPreBmpWidth Lib "usbdxdll.dll" Alias "GetPreBmpWidth" () As Integer
    Declare Function GetPreBmpHight Lib "usbdxdll.dll" Alias "GetPreBmpHight" () As Integer
    Declare Function GetPreBmpComp Lib "usbdxdll.dll" Alias "GetPreBmpComp" () As Integer
    Declare Function PreUsbGo Lib "usbdxdll.dll" Alias "PreUsbGo" (ByVal wnd As Integer, ByVal usb As Integer) As Integer
    Declare Function PreUsbEnd Lib "usbdxdll.dll" Alias "PreUsbEnd" () As Integer
    Declare Function ScrolBarPos Lib "usbdxdll.dll" Alias "ScrolBarPos" (ByVal wnd As Integer, ByVal pos As Integer) As Integer
    Declare Function ScrolBarRang Lib "usbdxdll.dll" Alias "ScrolBarRang" (ByVal wnd As Integer, ByVal min As Integer, ByVal max As Integer) As Integer
    Declare Function ScrolBarGet Lib "usbdxdll.dll" Alias "ScrolBarGet" (ByVal wnd As Integer) As Integer
    Declare Function SetSafeMode Lib "usbdxdll.dll" Alias "SetSafeMode" (ByVal wnd As Integer) As Integer
    Declare Function DspFmtTyp Lib "usbdxdll.dll" Alias "DspFmtTyp" (ByVal wnd As Integer, ByVal min As Integer) As Integer
    Declare Function DspCmpTyp Lib "usbdxdll.dll" Alias "DspCmpTyp" (ByVal wnd As Integer, ByVal typ As Integer) As Integer
    Declare Function DspGetSize Lib "usbdxdll.dll" Alias "DspGetSize" (ByVal wnd As Integer, ByVal typ As Integer) As Integer
    Declare Function DspGetDay Lib "usbdxdll.dll" Alias "DspGetDay" (ByVal wnd As Integer, ByVal typ As Integer) As Integer
    Declare Function InitCapture Lib "usbdxdll.dll" Alias "InitCapture" (ByVal wnd As Integer) As Integer
    Declare Function EndCapture Lib "usbdxdll.dll" Alias "EndCapture" () As Integer
    Declare Function CaptureStart Lib "usbdxdll.dll" Alias "CaptureStart" (ByVal dwnd As Integer, ByVal cwnd As Integer) As Integer
    Declare Function CaptureEnd Lib "usbdxdll.dll" Alias "CaptureEnd" () As Integer
    Declare Function CaptureGo Lib "usbdxdll.dll" Alias "CaptureGo" (ByVal dwnd As Integer, ByVal cwnd As Integer, ByVal p2 As Integer, ByVal p3 As Integer) As Integer
    Declare Function SetCapWind Lib "usbdxdll.dll" Alias "SetCapWind" (ByVal dwnd As Integer, ByVal cwnd As Integer) As Integer
    Declare Function WriteBmp Lib "usbdxdll.dll" Alias "WriteBmp" (ByVal usbno As Integer, ByVal bfnm As String) As Integer
    Declare Function WriteMapCls Lib "usbdxdll.dll" Alias "WriteMapCls" () As Integer
    Declare Function AnsGet_Rtn Lib "usbdxdll.dll" Alias "AnsGet_Rtn" (ByVal bf() As Byte) As Integer
    Public Const HELP_QUIT As Integer = 2
    Public Const HELP_FINDER As Integer = 11
    Public Const HELP_KEY As Short = &H101S
    Declare Function WinHelp Lib "user32" Alias "WinHelpA" (ByVal hwnd As Integer, ByVal lpHelpFile As String, ByVal wCommand As Integer, ByVal dwData As Integer) As Integer
    Declare Function DspJpgInf Lib "capdxdll.dll" (ByVal libdir As String, ByVal libnm As String, ByRef inf As JPEGLIB_INF) As Integer
    Declare Function JpgDispInit Lib "capdxdll.dll" (ByVal hWnd1 As Integer, ByVal hWnd2 As Integer) As Integer
    Declare Function DspLibInf Lib "capdxdll.dll" (ByVal libdir As String, ByVal libno As Integer, ByRef inf As JPEGLIB_INF) As Integer
    Declare Function JpgDispEnd Lib "capdxdll.dll" () As Integer
    Declare Function JpgDispCopy Lib "capdxdll.dll" (ByVal typ As Integer) As Integer
    Declare Function DspJpgLib Lib "capdxdll.dll" (ByVal typ As Integer, ByVal jpgdir As String, ByVal jpglib As String, ByVal frame As Integer, ByVal OtWnd As Integer) As Integer

    Declare Function CapAviInit Lib "capdxdll.dll" () As Integer
    Declare Function CapAviEnd Lib "capdxdll.dll" () As Integer
    Declare Function BitMapCnv640 Lib "capdxdll.dll" (ByVal wnd As Integer) As Integer

    Public ocxobj As Integer
    Public helptyp As Integer
    Public initsw As Integer
    Public captime As Integer
    Public unitno As Integer
    Public unitken As Integer
    Public dispken As Integer
    Public exesw1 As Integer
    Public exesw2 As Integer
    Public windir As String
    Public dirobj As Object
    ''' <summary>
    ''' IniFileWrt and IniFileRd join this as windir &amp; "\" &amp; cap_fnm, so windir is expected
    ''' without a trailing backslash.
    ''' </summary>
    Public Const cap_fnm As String = "VBNETDX.ini"
    Public indirpath As String
    Public preusbno As Integer
    Public prebmpfmt As Integer
    Public precmpfmt As Integer
    Public form1width As Integer
    Public form1hight As Integer
    Public safemode As Integer
    Public vfmt As tagBITMAPINFOHEADER
    Public srcfnm(100) As String
    Public tmpdir As String
    Public mydrv As String
    Public mydir As String
    Public edtno As Integer
    Public jpgqual As Integer
    Public sndmod As Integer
    Public dispmode As Integer
    Public dspidx As Integer
    Public timexe As Integer
    Public capstexe As Integer
    Public timload As Integer
    ''' <summary>
    ''' This is written as the first field of the settings file. IniFileRd reads that field back and
    ''' discards it without comparing.
    ''' </summary>
    Public Const capdspver As String = "VBNETDX V5.0"
    Public Const Prog_Title As String = " WEBカメラ VB.NET Caputure版 5.0"
    Public atstsw As Integer
    Public attmsw As Integer
    Public atsthh As Integer
    Public atedhh As Integer
    Public atstmm As Integer
    Public atedmm As Integer
    Public strtsw As Integer
    Public fxsize As Integer
    Public fysize As Integer
    Public fm1dken As Integer
    Public jpgdir As String
    Public playexe As Integer
    Public svpath As String
    Public libdsp As Integer
    Public playprg As Integer
    Public avidayset As Integer
    Public form7ret As Integer
    Public selno As Integer
    Public avicnt As Integer
    Public avicnvkn As Integer
    Public avidayno As Integer
    Public avidir As String
    Public avistart As Integer
    Public avistatus As Integer
    Public backcol As Integer
    Public backcolsw As Integer
    Public capldir As String
    Public cyyyy As String
    Public cmm As String
    Public cdd As String
    Public flkn As Integer
    Public form9obj, form2obj As Object
    Public formcolsw As Integer
    Public formcol As Integer
    Public srcken As Integer
    Public fpmod As Integer
    Public Const testcapver As String = "VBNETEDT V4.0"
    Public Const inifilnm As String = "vbnetedt.ini"
    ''' <summary>
    ''' libdspSub appends one digit and ".CAP" to this, giving names such as WEBLIB4.CAP.
    ''' </summary>
    Public Const caplibname As String = "WEBLIB"
    Public aviindir As String
    Public aviotdir As String
    Public wrtmod As Integer
    Public bitfmtyp As Integer
    Public ChkBox2arry() As System.Windows.Forms.CheckBox


    ''' <summary>
    ''' Field order and sizes follow the Win32 BITMAPINFOHEADER layout: nine Integers and two
    ''' Shorts, 40 bytes in all. Reordering or resizing a field changes that layout.
    ''' </summary>
    Public Structure tagBITMAPINFOHEADER
        Dim biSize As Integer
        Dim biWidth As Integer
        Dim biHeight As Integer
        Dim biPlanes As Short
        Dim biBitCount As Short
        Dim biCompression As Integer
        Dim biSizeImage As Integer
        Dim biXPelsPerMeter As Integer
        Dim biYPelsPerMeter As Integer
        Dim biClrUsed As Integer
        Dim biClrImportant As Integer
    End Structure

    Structure tagBITMAPFILEHEADER
        <VBFixedString(2), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=2)> Public bfType As String ' Will always be "BM"
        Public bfSizev As Integer          ' File size in bytes
        Public bfReserved1 As Short      ' Unused (=0)
        Public bfReserved2 As Short      ' Unused (=0)
        Public bfOffBits As Integer        ' Offset from beginning of file to bitmap data
    End Structure

    Public Structure JPEGFMT_INF
        Dim jpgsize As Integer
        Dim bmpwith As Integer
        Dim bmphigh As Integer
        Dim bmpsize As Integer
    End Structure
    ''' <summary>
    ''' Passed ByRef to DspJpgInf and DspLibInf. ByValTStr with SizeConst 64 stores fnm inline as a
    ''' fixed 64-character field, so the structure has a fixed size when marshalled.
    ''' </summary>
    Public Structure JPEGLIB_INF
        Public fken As Integer
        Public dken As Integer
        <VBFixedString(64), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=64)> Public fnm As String
    End Structure
    Public Structure JPEGDATA_INF
        Public dsize As Integer
        <VBFixedString(64), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=64)> Public data As String
    End Structure
    ''' <summary>
    ''' BmpSend keeps one such record as the content of cap.ctl through FileGet and FilePut. The
    ''' VBFixedString sizes hold hzk1 and hzk2 at 20 characters, so the record length stays the same
    ''' between reads and writes. Pos picks the slot for the next image. Wflg holds the state
    ''' BmpSend sets: 1 while writing, 0 after a bitmap, 2 after a JPEG.
    ''' </summary>
    Public Structure VIDEOCTLF
        Public Wflg As Short
        Public Pos As Short
        Public UseFlg1 As Short
        Public UseFlg2 As Short
        <VBFixedString(20), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=20)> Public hzk1 As String
        <VBFixedString(20), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=20)> Public hzk2 As String
    End Structure

    ''' <summary>
    ''' Turns a compression code into four characters, least significant byte first; 0 is reported
    ''' as "RGB24". Hex drops leading zeros, so the text is padded on the left with "20" pairs to
    ''' eight hex digits, which fills missing high bytes with spaces. Example: &amp;H41 gives p =
    ''' "20202041", so a, b and c are &amp;H20, d is &amp;H41, and the result is "A" followed by
    ''' three spaces.
    ''' </summary>
    Public Function IToC(ByVal cmpnm As Integer) As String
        Dim a, b, c, d As Integer
        Dim p As String
        If cmpnm = 0 Then
            Return "RGB24"
        End If
        p = Right("20202020" & Hex(cmpnm), 8)
        a = Val("&h" & Mid(p, 1, 2))
        b = Val("&h" & Mid(p, 3, 2))
        c = Val("&h" & Mid(p, 5, 2))
        d = Val("&h" & Mid(p, 7, 2))
        Return Chr(d) & Chr(c) & Chr(b) & Chr(a)
    End Function
    ''' <summary>
    ''' Writes the current image for camera idx to one of two alternating files in Path(idx). The
    ''' slot number, per-slot caption and status are kept in cap.ctl, and the CAPDIR folder there is
    ''' emptied afterwards. smd = 0 uses the .bmp name through BmpFileSend; any other value uses the
    ''' .jpg name through JpgFileSend. Their result is stored in ii and not examined.
    ''' </summary>
    Public Sub BmpSend(ByVal idx As Integer, ByVal smd As Integer)
        ' A failing step, such as a missing folder or a locked file, is skipped and the following
        ' steps still run.
        On Error Resume Next
        Dim jpgfnm, cfnm, capdir As String
        Dim WCTL As VIDEOCTLF
        Dim ii As Integer
        Dim wpos As Int16
        Dim hzk, wfn As String
        ' File number 1 is opened and closed three times here, so it must not be open elsewhere
        ' during this call. IniFileWrt, IniFileRd and IniFileInp use the same number.
        cfnm = Path(idx) & "cap.ctl"
        If System.IO.File.Exists(cfnm) = True Then
            FileOpen(1, cfnm, OpenMode.Binary)
            FileGet(1, WCTL)
            FileClose(1)
        Else
            ' Without a control file the record starts at slot 0 with both use flags cleared. hzk1
            ' and hzk2 stay unset until written below.
            WCTL.Wflg = 0
            WCTL.Pos = 0
            WCTL.UseFlg1 = 0
            WCTL.UseFlg2 = 0
        End If
        ' Wflg = 1 reaches the disk before the image file is produced, so cap.ctl shows a write in
        ' progress for as long as the image is being written.
        WCTL.Wflg = 1
        FileOpen(1, cfnm, OpenMode.Binary)
        FilePut(1, WCTL)
        FileClose(1)
        ' The slot stored before this call decides where this image goes. Pos 0 uses UseFlg1, hzk1
        ' and the name ending in 0; any other Pos uses UseFlg2 and hzk2.
        wpos = WCTL.Pos
        If wpos = 0 Then
            WCTL.UseFlg1 = 1
        Else
            WCTL.UseFlg2 = 1
        End If
        hzk = Form1.DefInstance.Text1(idx).Text
        If wpos = 0 Then
            ' Two spaces are appended, and LSet then pads or cuts the text to exactly 20
            ' characters. A caption over 20 characters is cut, and one of 19 or 20 loses part of
            ' the appended spaces.
            WCTL.hzk1 = LSet(hzk & "  ", 20)
        Else
            WCTL.hzk2 = LSet(hzk & "  ", 20)
        End If
        ' Pos alternates: 0 becomes 1, while 1 becomes 2 and is reset to 0. Successive calls
        ' therefore use slots 0, 1, 0, 1.
        WCTL.Pos = WCTL.Pos + 1
        If WCTL.Pos > 1 Then WCTL.Pos = 0
        If smd = 0 Then
            ' Str(100 + wpos) is " 100" or " 101", and its last character is the slot digit. For
            ' example, wpos 1 gives Path(idx) & "cap1.bmp".
            wfn = Path(idx) & "cap" & Right(Str(100 + wpos), 1) & ".bmp"
            ii = BmpFileSend(wfn)
            WCTL.Wflg = 0
        Else
            jpgfnm = Path(idx) & "cap" & Right(Str(100 + wpos), 1) & ".jpg"
            ii = JpgFileSend(jpgfnm)
            WCTL.Wflg = 2
        End If
        ' The second write stores the new Pos, the caption, the use flag and the final Wflg in one
        ' record.
        FileOpen(1, cfnm, OpenMode.Binary)
        FilePut(1, WCTL)
        FileClose(1)
        capdir = Path(idx) & "CAPDIR"
        Dim hdir As String = capdir & "\*.*"
        ' An existing CAPDIR is removed with everything inside it, then CAPDIR is made again empty.
        If System.IO.Directory.Exists(capdir) Then
            System.IO.Directory.Delete(capdir, True)
        End If
        MkDir(capdir)

    End Sub


    ''' <summary>
    ''' Returns fnm up to and including its last backslash, so "C:\a\b.txt" gives "C:\a\". Without
    ''' any backslash it returns the first character followed by ":\", so "D" gives "D:\". An empty
    ''' string gives "".
    ''' </summary>
    Public Function getdir(ByVal fnm As String) As String
        Dim ln, a, b, c As Integer
        ln = Len(fnm)
        If ln < 1 Then Return ""
        c = 0 : b = 0
        For a = 1 To ln
            If Mid(fnm, a, 1) = "\" Then b = a : c = 1
        Next
        If c = 0 Then
            Return Left(fnm, 1) & ":\"
        End If
        Return Left(fnm, b)
    End Function
    ''' <summary>
    ''' Adds a trailing backslash when it is missing. An empty string stays empty.
    ''' </summary>
    Public Function setdir(ByVal fnm As String) As String
        Dim ln As Integer
        Dim yfnm As String
        yfnm = fnm
        ln = Len(fnm)
        If ln > 0 Then
            If Mid(fnm, ln, 1) <> "\" Then
                yfnm = fnm & "\"
            End If
        End If
        Return yfnm
    End Function
    ''' <summary>
    ''' Drops only one trailing backslash.
    ''' </summary>
    Public Function deldir(ByVal fnm As String) As String
        Dim ln As Integer
        Dim yfnm As String
        yfnm = fnm
        ln = Len(fnm)
        If ln > 0 Then
            If Mid(fnm, ln, 1) = "\" Then
                yfnm = Left(fnm, ln - 1)
            End If
        End If
        Return yfnm
    End Function
    ''' <summary>
    ''' Gives the same result as setdir except for empty input: Right("", 1) is not "\", so ""
    ''' becomes "\".
    ''' </summary>
    Public Function patheset(ByVal Dir1 As String) As String
        If Right(Dir1, 1) <> "\" Then
            Return (Dir1 & "\")
        End If
        Return Dir1
    End Function

    ''' <summary>
    ''' Builds "_YYYYMMDD_" followed by two digits of h and two of s. Each number is zero-padded by
    ''' adding 10000 or 100 and keeping the rightmost digits. Example: y=7, m=3, d=5, h=9, s=4 gives
    ''' "_00070305_0904". A year of 12345 keeps only "2345".
    ''' </summary>
    Public Function hzkset(ByVal y As Integer, ByVal m As Integer, ByVal d As Integer, ByVal h As Integer, ByVal s As Integer) As String
        Dim ymd, hns As String
        ymd = Right(Str(10000 + y), 4) & Right(Str(100 + m), 2) & Right(Str(100 + d), 2)
        hns = Right(Str(100 + h), 2) & Right(Str(100 + s), 2)
        Return "_" & ymd & "_" & hns
    End Function
    ''' <summary>
    ''' This overload takes a window handle. The ComboBox overload further down is chosen when a
    ''' ComboBox is passed.
    ''' </summary>
    Public Sub combset(ByRef wnd As Integer, ByRef txt As String)
        Call DspComboChk(wnd, txt)
    End Sub
    Public Function combget(ByRef wnd As Integer, ByRef txt As String) As Integer
        Return DspComboGet(wnd, txt)
    End Function
    ''' <summary>
    ''' Clamps the numeric value of dt into imin..imax. Val reads leading digits only, so "12ab"
    ''' counts as 12, and non-numeric text counts as 0 before clamping. The Double is converted to
    ''' Integer with rounding to even, so "2.5" gives 2.
    ''' </summary>
    Public Function inpset(ByVal dt As String, ByVal imin As Integer, ByVal imax As Integer) As Integer
        If Val(dt) < imin Then Return imin
        If Val(dt) > imax Then Return imax
        Return Val(dt)
    End Function
    ''' <summary>
    ''' Shows VBNETDX.chm for the form FName. mydir is joined without a separator, so it must end
    ''' with a backslash. Errors such as a missing help file are ignored.
    ''' </summary>
    Public Sub HelpDisp(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs, ByVal FName As System.Windows.Forms.Form)
        On Error Resume Next
        Dim hfnm As String
        hfnm = mydir & "VBNETDX.chm"
        Help.ShowHelp(FName, hfnm)
    End Sub
    ''' <summary>
    ''' Asks with a Yes/No box whether to save windir\VBNETDX.ini; No leaves the file as it was. fm
    ''' is late-bound and must expose Check1, Check2, Text1, Combo2 to Combo5 and Text2 indexed 0 to
    ''' 5. The lines written are: the version; six rows of eight camera fields; nine numbers;
    ''' aviindir; aviotdir; four numbers; six rows of eight edit values; six schedule values.
    ''' IniFileRd reads fields in exactly this count and order.
    ''' </summary>
    Public Sub IniFileWrt(ByVal fm As Object)
        On Error Resume Next
        Dim i As Int16
        Dim t1, t2, t3, t4, t5, t6, t7, t8, t9 As String
        Dim msgdata As String
        Dim ww As Object
        Dim ffnm As String
        msgdata = windir & "\" & cap_fnm & vbCrLf
        msgdata = msgdata & "を保存しますか？"
        ww = MsgBox(msgdata, vbYesNo)
        If ww = MsgBoxResult.No Then Exit Sub
        ffnm = windir & "\" & cap_fnm
        ' OpenMode.Output replaces any earlier content of the file.
        FileOpen(1, ffnm, OpenMode.Output)
        WriteLine(1, capdspver)
        For i = 0 To 5
            ' Str leaves a leading space on non-negative values here, which Val ignores when
            ' IniFileRd reads them back.
            t1 = Str(fm.Check1(i).CheckState)
            t2 = Str(fm.Check2(i).CheckState)
            WriteLine(1, t1, t2, fm.Text1(i).Text, fm.Combo2(i).Text, fm.Combo3(i).Text, fm.Combo4(i).Text, fm.Combo5(i).Text, fm.Text2(i).Text)
        Next
        t1 = LTrim(Str(sndmod))
        t2 = LTrim(Str(jpgqual))
        t9 = LTrim(Str(safemode))
        t3 = LTrim(Str(recmode(0)))
        t4 = LTrim(Str(recmode(1)))
        t5 = LTrim(Str(recmode(2)))
        t6 = LTrim(Str(recmode(3)))
        t7 = LTrim(Str(recmode(4)))
        t8 = LTrim(Str(recmode(5)))
        ' safemode goes third, before the six recmode values, matching t(2) and t(3 + i) in
        ' IniFileRd.
        WriteLine(1, t1, t2, t9, t3, t4, t5, t6, t7, t8)
        WriteLine(1, aviindir)
        WriteLine(1, aviotdir)
        t1 = LTrim(Str(wrtmod))
        t2 = LTrim(Str(fpmod))
        t3 = LTrim(Str(bitfmtyp))
        t4 = LTrim(Str(avidayset))
        WriteLine(1, t1, t2, t3, t4)
        For i = 0 To 5
            t1 = LTrim(Str(edtrgn(i)))
            t2 = LTrim(Str(edtzom(i)))
            t3 = LTrim(Str(edtbrt(i)))
            t4 = LTrim(Str(edtred(i)))
            t5 = LTrim(Str(edtbre(i)))
            t6 = LTrim(Str(edtgrn(i)))
            t7 = LTrim(Str(edtsw(i)))
            t8 = LTrim(Str(colsw(i)))
            WriteLine(1, t1, t2, t3, t4, t5, t6, t7, t8)
        Next
        t1 = LTrim(Str(atstsw))
        t2 = LTrim(Str(attmsw))
        t3 = LTrim(Str(atsthh))
        t4 = LTrim(Str(atstmm))
        t5 = LTrim(Str(atedhh))
        t6 = LTrim(Str(atedmm))
        WriteLine(1, t1, t2, t3, t4, t5, t6)

        FileClose(1)
    End Sub
    ''' <summary>
    ''' Reads VBNETDX.ini from windir in the order IniFileWrt writes it. Returns False, reading
    ''' nothing, when there is no such file.
    ''' </summary>
    Public Function IniFileRd(ByVal fm As Object) As Boolean
        ' A runtime error skips only the failing statement. If it is raised inside IniFileInp, the
        ' whole assignment to t is skipped, so t keeps the previous group's values and those are
        ' applied again. Once the file exists, the function still reaches Return True.
        On Error Resume Next
        Dim i As Int16
        Dim t() As String
        Dim ffnm As String
        ' Both are set to "" before any return, so callers see empty strings rather than Nothing
        ' even when no file exists.
        If aviindir Is Nothing Then aviindir = ""
        If aviotdir Is Nothing Then aviotdir = ""
        ffnm = windir & "\" & cap_fnm
        If Not System.IO.File.Exists(ffnm) Then Return False
        FileOpen(1, ffnm, OpenMode.Input)
        ' The version field is read and not checked.
        t = IniFileInp(1)
        For i = 0 To 5
            t = IniFileInp(8)
            fm.Check1(i).CheckState = Val(t(0))
            fm.Check2(i).CheckState = Val(t(1))
            fm.Text1(i).Text = t(2)
            fm.Combo2(i).Text = t(3)
            fm.Combo3(i).Text = t(4)
            fm.Combo4(i).Text = t(5)
            fm.Combo5(i).Text = t(6)
            fm.Text2(i).Text = t(7)
        Next
        ' The group sizes read here (8, 9, 2, 4, 8, 6) must stay equal to the field counts
        ' IniFileWrt writes, or every later value shifts.
        t = IniFileInp(9)
        sndmod = Val(t(0))
        jpgqual = Val(t(1))
        safemode = Val(t(2))
        For i = 0 To 5
            recmode(i) = Val(t(3 + i))
        Next
        t = IniFileInp(2)
        aviindir = t(0)
        aviotdir = t(1)
        t = IniFileInp(4)
        wrtmod = Val(t(0))
        fpmod = Val(t(1))
        bitfmtyp = Val(t(2))
        avidayset = Val(t(3))
        For i = 0 To 5
            t = IniFileInp(8)
            edtrgn(i) = Val(t(0))
            edtzom(i) = Val(t(1))
            edtbrt(i) = Val(t(2))
            edtred(i) = Val(t(3))
            edtbre(i) = Val(t(4))
            edtgrn(i) = Val(t(5))
            edtsw(i) = Val(t(6))
            colsw(i) = Val(t(7))
        Next
        t = IniFileInp(6)
        atstsw = Val(t(0))
        attmsw = Val(t(1))
        atsthh = Val(t(2))
        atstmm = Val(t(3))
        atedhh = Val(t(4))
        atedmm = Val(t(5))
        FileClose(1)
        Return True
    End Function
    ''' <summary>
    ''' Reads the next n fields of file 1.
    ''' </summary>
    Private Function IniFileInp(ByVal n As Integer) As String()
        Dim i As Integer
        ' n gives an array of n strings, indexes 0 to n - 1. Each Input call reads one comma- or
        ' line-delimited field from file number 1, which must already be open for input. Grouping
        ' therefore depends only on field counts, not on which line a field sits on.
        Dim t(n - 1) As String
        For i = 0 To n - 1
            Input(1, t(i))
        Next
        Return t
    End Function

    ''' <summary>
    ''' Calls AnsGet_Rtn with a 21-byte buffer up to 20 times, stopping at the first call that
    ''' returns 0. The bytes received are discarded.
    ''' </summary>
    Public Sub ansbfclear()
        Dim bf(20) As Byte
        Dim rtn1, i As Integer
        For i = 1 To 20
            rtn1 = AnsGet_Rtn(bf)
            If rtn1 = 0 Then Exit Sub
        Next

    End Sub


    ''' <summary>
    ''' Returns the folder part of nm including its last backslash. The scan starts at the
    ''' second-to-last character, so a backslash at the very end is passed over: "C:\a\b" gives
    ''' "C:\a\", while "C:\a\" gives "C:\". With no backslash the result is "X:" when the second
    ''' character is a colon, else "".
    ''' </summary>
    Public Function GetPathnm(ByRef nm As String) As String
        Dim i, ln, p As Integer
        Dim nw As String
        nw = ""
        ln = Len(nm)
        If ln = 0 Then
            GoTo skp1
        End If
        p = ln - 1
        For i = 1 To ln - 1
            If Mid(nm, p, 1) = "\" Then
                nw = Left(nm, p)
                GoTo skp1
            End If
            p = p - 1
            If p = 0 Then Exit For
        Next
        If Mid(nm, 2, 1) = ":" Then
            nw = Left(nm, 1) & ":"
        Else
            nw = ""
        End If
skp1:
        Return nw
    End Function
    ''' <summary>
    ''' Returns the text after the last backslash, scanning backward from the second-to-last
    ''' character. "C:\a\b.txt" gives "b.txt", and "C:\a\" gives "a\" because the final backslash is
    ''' skipped. A name without a backslash comes back whole, and "" gives "".
    ''' </summary>
    Public Function GetFilenm(ByRef nm As String) As String
        Dim i, ln, p As Integer
        Dim nw As String
        nw = ""
        ln = Len(nm)
        If ln = 0 Then
            GoTo skp1
        End If
        p = ln - 1
        For i = 1 To ln - 1
            If Mid(nm, p, 1) = "\" Then
                nw = Mid(nm, p + 1)
                GoTo skp1
            End If
            p = p - 1
        Next
        nw = nm
skp1:
        Return nw

    End Function

    ''' <summary>
    ''' Returns True converted to Short, which is -1, when the folder exists, and 0 otherwise. Any
    ''' error jumps to DirchkErr and ends with 0.
    ''' </summary>
    Public Function dirchk_sb(ByVal dnm As String) As Short
        On Error GoTo DirchkErr
        '----------------------
        ' エラーが無ければ
        ' フォルダは存在する
        '----------------------
        If System.IO.Directory.Exists(dnm) Then ' フォルダがある
            Return True
        End If
DirchkEnd:
        Return False

DirchkErr:
        GoTo DirchkEnd      ' エラーの場合

    End Function
    ''' <summary>
    ''' Looks for txt among the first mkn items; mkn must not exceed Items.Count. A match sets
    ''' cmb.Text to txt; otherwise cmb.Text becomes item mkn - 1. For example, items A, B, C with
    ''' mkn 3 and txt "Z" show C. mkn = 0 changes nothing.
    ''' </summary>
    Public Sub combset(ByRef cmb As System.Windows.Forms.ComboBox, ByRef mkn As Integer, ByRef txt As String)
        Dim a As Integer
        If mkn = 0 Then
            Exit Sub
        End If
        For a = 0 To mkn - 1
            If cmb.GetItemText(cmb.Items(a)) = txt Then
                cmb.Text = txt
                Exit Sub
            End If
        Next
        cmb.Text = cmb.GetItemText(cmb.Items(mkn - 1))
    End Sub

    ''' <summary>
    ''' Searches fdir, which must end with a backslash, for WEBSAV, one digit, "_", YYYYMMDD and
    ''' "_????.cap", where each ? matches one character. Only the last digit of no is kept, so no =
    ''' 13 and no = 3 both give WEBSAV3. On a match it returns 1 with the bare file name from Dir,
    ''' without the folder, in fnm; otherwise it returns 0 and fnm becomes "".
    ''' </summary>
    Public Function filedsp(ByVal no As Integer, ByVal fdir As String, ByVal Y As Integer, ByVal m As Integer, ByVal d As Integer, ByRef fnm As String) As Integer
        On Error Resume Next
        Dim hzk, DIR1, sch As String
        Dim w As String
        hzk = Right(Str(10000 + Y), 4) & Right(Str(100 + m), 2) & Right(Str(100 + d), 2)
        DIR1 = fdir & "WEBSAV" & Right(Str(10 + no), 1) & "_" & hzk
        sch = "_????.cap"
        fnm = DIR1 & sch
        ' Dir with a pattern starts a new search, ending any Dir search a caller had in progress.
        w = Dir(fnm, vbNormal)
        If w = "" Then
            filedsp = 0
            fnm = ""
        Else
            filedsp = 1
            fnm = w
        End If

    End Function
    ''' <summary>
    ''' Works like filedsp but fixes the hour in the pattern. Right("00" &amp; Str(100 + h), 2)
    ''' gives two digits, so h = 7 makes the pattern end in "_07??.cap".
    ''' </summary>
    Public Function filedsp_h(ByVal no As Integer, ByVal fdir As String, ByVal Y As Integer, ByVal m As Integer, ByVal d As Integer, ByVal h As Integer, ByRef fnm As String) As Integer
        On Error Resume Next
        Dim hzk, DIR1, sch As String
        Dim w As String
        hzk = Right(Str(10000 + Y), 4) & Right(Str(100 + m), 2) & Right(Str(100 + d), 2)
        DIR1 = fdir & "WEBSAV" & Right(Str(10 + no), 1) & "_" & hzk & "_"
        sch = Right("00" & Str(100 + h), 2) & "??.cap"
        fnm = DIR1 & sch
        w = Dir(fnm, vbNormal)
        If w = "" Then
            filedsp_h = 0
            fnm = ""
        Else
            filedsp_h = 1
            fnm = w
        End If

    End Function
    ''' <summary>
    ''' Writes the lowest typ digits of no as full-width digits, with typ clamped to 1..3 and
    ''' missing high digits filled with full-width zeros. No 7 with typ 2 gives "０７", and no 1234
    ''' with typ 3 gives "２３４". A negative remainder falls to Case Else, so no = -5 with typ 2 gives
    ''' "０" followed by a full-width space.
    ''' </summary>
    Public Function IToJis(ByVal no As Integer, ByVal typ As Integer) As String
        Dim i, p, ty As Integer
        Dim wstr As String
        ty = typ
        If ty < 1 Then
            ty = 1
        End If
        If ty > 3 Then
            ty = 3
        End If
        wstr = ""
        p = no
        For i = 1 To ty
            Select Case p Mod 10
                Case 0
                    wstr = "０" & wstr
                Case 1
                    wstr = "１" & wstr
                Case 2
                    wstr = "２" & wstr
                Case 3
                    wstr = "３" & wstr
                Case 4
                    wstr = "４" & wstr
                Case 5
                    wstr = "５" & wstr
                Case 6
                    wstr = "６" & wstr
                Case 7
                    wstr = "７" & wstr
                Case 8
                    wstr = "８" & wstr
                Case 9
                    wstr = "９" & wstr
                Case Else
                    wstr = "　" & wstr
            End Select
            p = p \ 10
        Next
        Return wstr
    End Function
    ''' <summary>
    ''' Returns the 1-based position of txt among the first mkn items, so a match at index 2 returns
    ''' 3. It returns 0 when mkn is 0 or nothing matches, so 0 means not found.
    ''' </summary>
    Public Function combget1(ByRef cmb As System.Windows.Forms.ComboBox, ByRef mkn As Integer, ByRef txt As String) As Integer
        Dim a As Integer
        If mkn = 0 Then
            Return 0
        End If
        For a = 0 To mkn - 1
            If cmb.GetItemText(cmb.Items(a)) = txt Then
                Return (a + 1)
            End If
        Next
        Return 0
    End Function
    ''' <summary>
    ''' Checks fdir for WEBLIB plus the last digit of sl plus ".CAP"; sl = 4 gives "WEBLIB4.CAP".
    ''' Returns 1 with the bare name in fnm when Dir finds it, else 0 with fnm set to "".
    ''' </summary>
    Public Function libdspSub(ByVal fdir As String, ByVal sl As Integer, ByRef fnm As String) As Integer
        On Error Resume Next
        Dim sch, hfnm, w As String
        sch = caplibname & _
            Right("00" & Str(100 + sl), 1) & _
            ".CAP"
        hfnm = fdir & sch
        w = Dir(hfnm, vbNormal)
        If w = "" Then
            libdspSub = 0
            fnm = ""
        Else
            libdspSub = 1
            fnm = w
        End If

    End Function
    ''' <summary>
    ''' Returns the day of the year by summing the lengths of months 1 to sm - 1 and adding sd.
    ''' February counts 29 days whenever sy Mod 4 = 0. Example: sy = 8, sm = 3, sd = 1 gives 31 + 29
    ''' + 1 = 61. sm = 1 skips the loop and returns sd, and sd is not range-checked.
    ''' </summary>
    Public Function dayken(ByVal sy As Integer, ByVal sm As Integer, ByVal sd As Integer) As Integer
        Dim uruu, ym, ddmax, i As Integer
        uruu = sy Mod 4
        ym = 0
        For i = 1 To sm - 1
            If i = 2 Then
                If uruu = 0 Then
                    ddmax = 29
                Else
                    ddmax = 28
                End If
            ElseIf (i = 4) Or (i = 6) Or (i = 9) Or (i = 11) Then
                ddmax = 30
            Else
                ddmax = 31
            End If
            ym = ym + ddmax
        Next
        ym = ym + sd
        Return ym
    End Function
    ''' <summary>
    ''' Caps sd at the length of month sm, using the same leap rule as dayken. sm = 4 with sd = 31
    ''' gives 30, and sm = 2 in a year not divisible by 4 with sd = 30 gives 28. Any month other
    ''' than 2, 4, 6, 9 and 11 uses 31, and sd below 1 is returned unchanged.
    ''' </summary>
    Public Function dayset(ByVal sy As Integer, ByVal sm As Integer, ByVal sd As Integer) As Integer
        Dim uruu, ddmax, ddd As Integer
        uruu = sy Mod 4
        ddd = sd
        If sm = 2 Then
            If uruu = 0 Then
                ddmax = 29
            Else
                ddmax = 28
            End If
        ElseIf (sm = 4) Or (sm = 6) Or (sm = 9) Or (sm = 11) Then
            ddmax = 30
        Else
            ddmax = 31
        End If
        If sd > ddmax Then
            ddd = ddmax
        End If
        Return ddd
    End Function
    ''' <summary>
    ''' Moves the date in sy, sm and sd forward one day, in place. Passing the month end sets sd to
    ''' 1 and advances sm, and passing December moves to January of sy + 1. Example: (7, 12, 31)
    ''' becomes (8, 1, 1), and (8, 2, 28) becomes (8, 2, 29).
    ''' </summary>
    Public Sub hzukp(ByRef sy As Integer, ByRef sm As Integer, ByRef sd As Integer)
        Dim uruu, ddmax As Integer
        uruu = sy Mod 4
        sd = sd + 1
        If sm = 2 Then
            If uruu = 0 Then
                ddmax = 29
            Else
                ddmax = 28
            End If
        ElseIf (sm = 4) Or (sm = 6) Or (sm = 9) Or (sm = 11) Then
            ddmax = 30
        Else
            ddmax = 31
        End If
        If sd > ddmax Then
            sd = 1
            sm = sm + 1
            If sm > 12 Then
                sm = 1
                sy = sy + 1
            End If
        End If
    End Sub
End Module
