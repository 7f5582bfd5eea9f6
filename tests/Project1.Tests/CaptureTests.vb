Imports System.IO

Public Class CaptureTests
    ''' <summary>The capture screen with cameras 1 and 2 in use, each sending to its own folder.</summary>
    Private Shared Function Cameras(ByVal sends() As String) As Form1
        Dim f As Form1 = Ui.Start()
        Dim i As Short
        For i = 0 To 1
            form2obj.Check1(i).Checked = True
            form2obj.Check2(i).Checked = True
            form2obj.Text2(i).Text = sends(i)
            form2obj.Combo2(i).Text = "320*240"
            form2obj.Combo3(i).Text = "1000"
        Next
        f.Timer1.Interval = 1000
        Return f
    End Function

    ''' <summary>
    ''' Counts the records of a recording file in the layout JpgWrtLib appends: a 4-byte JPEG
    ''' length, a 64-byte caption, then the JPEG itself.
    ''' </summary>
    Private Shared Function Records(ByVal fnm As String) As Integer
        Dim b() As Byte = File.ReadAllBytes(fnm)
        Dim p As Integer = 0
        Do While p < b.Length
            ' Each step skips 68 header bytes plus the length read at p, so a 1000-byte JPEG moves
            ' p by 1068; a truncated file ends the loop once p passes the end.
            p += 68 + BitConverter.ToInt32(b, p)
            Records += 1
        Loop
    End Function

    <Fact>
    Public Sub StartCapturesSendsAndRecordsEachCameraAndStopStops()
        Ui.Run(Sub()
                   Dim sends() As String = {Ui.NewDir(), Ui.NewDir()}
                   Dim recdir As String = Ui.NewDir()
                   Dim f As Form1 = Cameras(sends)
                   aviindir = recdir
                   wrtmod = 0
                   sndmod = 0
                   f.CheckBox1.Checked = True
                   f.CheckBox2.Checked = True
                   f.Command4.PerformClick()
                   Assert.True(f.Timer1.Enabled)
                   ' Each raised tick captures once, so the two ticks give the two bmp files and
                   ' the two records checked below.
                   Ui.Raise(f.Timer1, "OnTick")
                   Ui.Raise(f.Timer1, "OnTick")
                   f.Command1.PerformClick()
                   Assert.False(f.Timer1.Enabled)
                   Assert.True(f.Command4.Enabled)
                   Dim i As Short
                   For i = 0 To 1
                       Assert.True(f.Picture1(i).Visible)
                       ' BmpDisp replaces the box's image with a copy scaled to ClientSize, so the
                       ' image size equals the client size.
                       Assert.Equal(f.Picture1(i).ClientSize, f.Picture1(i).Image.Size)
                       ' The time shown matches the "yyyy/MM/dd HH:mm:ss" stamp that WriteMapView
                       ' draws on each test frame.
                       Assert.Matches("^\d{4}/\d\d/\d\d \d\d:\d\d:\d\d$", f.Text1(i).Text)
                       Dim ctl() As Byte = File.ReadAllBytes(IO.Path.Combine(sends(i), "cap.ctl"))
                       Assert.Equal({0, 0}, {BitConverter.ToInt16(ctl, 0), BitConverter.ToInt16(ctl, 2)})
                       Assert.True(Directory.Exists(IO.Path.Combine(sends(i), "CAPDIR")))
                       For Each n As String In {"cap0.bmp", "cap1.bmp"}
                           Using bmp As New Drawing.Bitmap(IO.Path.Combine(sends(i), n))
                               Assert.Equal(320, bmp.Width)
                           End Using
                       Next
                       ' One recording file per camera is expected, its name carrying the camera
                       ' index, e.g. WEBSAV0_... for index 0.
                       Dim rec() As String = Directory.GetFiles(recdir, "WEBSAV" & i & "_*.cap")
                       Assert.Single(rec)
                       Assert.Equal(2, Records(rec(0)))
                   Next

                   Dim f9 As Form9 = Ui.OpenForm9()
                   f9.TextBox7.Text = recdir
                   f9.Text5.Text = recdir
                   f9.RadioButton11.PerformClick()
                   f9.Command2.PerformClick()
                   Assert.Equal(1, f9.List1.Items.Count)
                   f9._Command9_0.PerformClick()
                   f9.Command5.PerformClick()
                   ' The conversion runs on a background thread; Command5 being enabled again
                   ' marks its end.
                   Ui.WaitFor(Function() f9.Command5.Enabled)
                   Dim avi() As String = Directory.GetFiles(recdir, "*.AVI")
                   ' Offset 48 is the avih frame count: 12 bytes of RIFF header, 12 of the hdrl
                   ' LIST header and 8 of the avih chunk header reach the avih fields at 32, and
                   ' the count is the fifth field.
                   Assert.Equal(2, BitConverter.ToInt32(File.ReadAllBytes(avi.Single()), 48))
                   f9.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PictureClickCapturesThatCameraAtOnce()
        Ui.Run(Sub()
                   Dim sends() As String = {Ui.NewDir(), Ui.NewDir()}
                   Dim f As Form1 = Cameras(sends)
                   sndmod = 1
                   f.Command4.PerformClick()
                   ' Clicking only the second picture should capture only camera index 1, so
                   ' cap0.jpg appears in sends(1) and not in sends(0).
                   Ui.Raise(f._Picture1_1, "OnClick")
                   f.Command1.PerformClick()
                   Assert.True(File.Exists(IO.Path.Combine(sends(1), "cap0.jpg")))
                   Assert.False(File.Exists(IO.Path.Combine(sends(0), "cap0.jpg")))
                   Dim ctl() As Byte = File.ReadAllBytes(IO.Path.Combine(sends(1), "cap.ctl"))
                   Assert.Equal({2, 1}, {BitConverter.ToInt16(ctl, 0), BitConverter.ToInt16(ctl, 2)})
               End Sub)
    End Sub

    <Fact>
    Public Sub KakouTurnsAndShikichouDarkensTheShownFrame()
        Ui.Run(Sub()
                   Dim f As Form1 = Cameras({Ui.NewDir(), Ui.NewDir()})
                   ' With Check2(0) off, camera index 0 is not sending, so this test looks only at
                   ' what Picture1(0) shows.
                   form2obj.Check2(0).Checked = False
                   f.Command4.PerformClick()
                   Dim shown = Function() CType(f.Picture1(0).Image, Drawing.Bitmap)
                   Ui.Raise(f._Picture1_0, "OnClick")
                   ' A pixel near the bottom-left corner of the untouched frame, and the centre
                   ' pixel below, are the references for the two changes that follow.
                   Dim plain As Drawing.Color = shown().GetPixel(2, f.Picture1(0).ClientSize.Height - 3)
                   Dim middle As Drawing.Color = shown().GetPixel(f.Picture1(0).ClientSize.Width \ 2, f.Picture1(0).ClientSize.Height \ 2)
                   f.Check1(0).Checked = True
                   f.HScroll4(0).Value = 27
                   Ui.Raise(f._Picture1_0, "OnClick")
                   ' After the turn, the bottom-left corner is left uncovered in the new bitmap
                   ' BmpScalConv draws into, so it reads as transparent black, well under a
                   ' quarter of the plain brightness.
                   Assert.True(shown().GetPixel(2, f.Picture1(0).ClientSize.Height - 3).GetBrightness() < plain.GetBrightness() / 4)
                   f.Check1(0).Checked = False
                   f.Check2(0).Checked = True
                   f.VScroll1(0).Value = 11
                   Ui.Raise(f._Picture1_0, "OnClick")
                   Dim dark As Drawing.Color = shown().GetPixel(f.Picture1(0).ClientSize.Width \ 2, f.Picture1(0).ClientSize.Height \ 2)
                   ' Red and blue at the centre must be about half their plain values; the ±3
                   ' allows for rounding in the colour matrix and in BmpDisp's scaling.
                   Assert.InRange(dark.R, middle.R \ 2 - 3, middle.R \ 2 + 3)
                   Assert.InRange(dark.B, middle.B \ 2 - 3, middle.B \ 2 + 3)
                   f.Command1.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SliderLabelsMoveTheirSliders()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.Start()
                   f.HScroll1(2).Value = 3
                   f.HScroll2(2).Value = 4
                   f.HScroll3(2).Value = 5
                   f.HScroll4(2).Value = 6
                   ' Each label click should put its slider back to a set value regardless of what
                   ' was set above.
                   For Each l As Label In {f._Label2_2, f._Label13_2, f._Label14_2, f._Label19_2}
                       Ui.Raise(l, "OnClick")
                   Next
                   ' HScroll4's value of 18 is the one at which BmpScalConv's (angle - 18) * 10
                   ' turn is zero degrees.
                   Assert.Equal({10, 10, 10, 18}, {f.HScroll1(2).Value, f.HScroll2(2).Value, f.HScroll3(2).Value, f.HScroll4(2).Value})
                   Ui.Raise(f._Label18_2, "OnClick")
                   Ui.Raise(f._Label16_2, "OnClick")
                   Assert.Equal({1, 1}, {f.VScroll2(2).Value, f.VScroll1(2).Value})
                   Ui.Raise(f._Label17_2, "OnClick")
                   Ui.Raise(f._Label15_2, "OnClick")
                   Assert.Equal({10, 20}, {f.VScroll2(2).Value, f.VScroll1(2).Value})
               End Sub)
    End Sub

    <Fact>
    Public Sub TimersStartAndStopCapture()
        Ui.Run(Sub()
                   ' atstsw is set to 1 only while the form starts, so that Timer3 is enabled, and
                   ' is reset so that later tests start without it.
                   atstsw = 1
                   Dim f As Form1 = Ui.Start()
                   atstsw = 0
                   Assert.True(f.Timer3.Enabled)
                   Ui.Raise(f.Timer3, "OnTick")
                   Assert.False(f.Timer3.Enabled)
                   Assert.True(f.Timer1.Enabled)
                   f.Command1.PerformClick()

                   Assert.True(f.Timer2.Enabled)
                   attmsw = 1
                   ' The start time is set to the current hour and minute, so the next Timer2 tick
                   ' falls inside it and starts capture.
                   atsthh = Hour(Now)
                   atstmm = Minute(Now)
                   Ui.Raise(f.Timer2, "OnTick")
                   Assert.True(f.Timer1.Enabled)
                   atedhh = atsthh
                   atedmm = atstmm
                   ' Hour 25 never matches, so on this tick only the end time, now set to the
                   ' current minute, can match, and capture stops.
                   atsthh = 25
                   Ui.Raise(f.Timer2, "OnTick")
                   attmsw = 0
                   Assert.False(f.Timer1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReturnAndClosingStopCapture()
        Ui.Run(Sub()
                   Dim f As Form1 = Cameras({Ui.NewDir(), Ui.NewDir()})
                   f.Command4.PerformClick()
                   ' Queued ahead of the click, so form2obj is closed while Command3's handler
                   ' runs.
                   Ui.Later(Sub() form2obj.Close())
                   f.Command3.PerformClick()
                   Assert.False(f.Timer1.Enabled)
                   f.Command4.PerformClick()
                   ' Capture is restarted first so that closing the form, not Command1, is what
                   ' stops it.
                   f.Close()
                   Assert.Equal({False, False, False}, {f.Timer1.Enabled, f.Timer2.Enabled, f.Timer3.Enabled})
                   ' Closing the form should also leave the first camera's capture flag back at 0.
                   Assert.Equal(0, capexe(0))
               End Sub)
    End Sub
End Class
