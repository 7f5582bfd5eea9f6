Imports System.IO

''' <summary>
''' Checks how the capture screen loads and writes the settings file, and what its buttons and menus
''' open. Ini builds a settings text with different values for each camera. Ui.Start places that
''' text beside the program before the screen opens, and IniFileWrt must write back exactly the same
''' text. Other tests open the settings screen through Ui.Later callbacks, answer message boxes with
''' Ui.Answer, and watch a shell script set as MONO_HELP_VIEWER.
''' </summary>
Public Class SettingsTests
    ''' <summary>
    ''' Camera i uses entry i Mod 4, so cameras 4 and 5 repeat the first two.
    ''' </summary>
    Private Shared ReadOnly Formats() As String = {"1920*1080", "1280*720", "640*480", "320*240"}
    Private Shared ReadOnly Comps() As String = {"MJPG", "IYUY2", "I420", "RGB"}

    ''' <summary>A settings file as IniFileWrt writes it, with other values for each camera.</summary>
    Private Shared Function Ini() As String
        Dim q As Func(Of Object, String) = Function(v) """" & v & """"
        Dim s As String = q(capdspver) & vbCrLf
        Dim i As Integer
        For i = 0 To 5
            ' Str puts a leading space before non-negative numbers, so camera 1 writes " 1","
            ' 0","cam1","1280*720","2000","10","IYUY2","/tmp/snd1".
            s &= String.Join(",", q(Str(i Mod 2)), q(Str((i + 1) Mod 2)), q("cam" & i), q(Formats(i Mod 4)), q((i + 1) * 1000), q(5 * (i + 1)), q(Comps(i Mod 4)), q("/tmp/snd" & i)) & vbCrLf
        Next
        s &= """1"",""80"",""0"",""1"",""0"",""1"",""0"",""1"",""0""" & vbCrLf
        ' Both folders end in a backslash, which aviindir keeps.
        s &= """/tmp/in\""" & vbCrLf & """/tmp/out\""" & vbCrLf
        s &= """1"",""0"",""3"",""1""" & vbCrLf
        For i = 0 To 5
            ' For camera 0 this writes 10,2,5,3,4,6,0,1; the fifth value lands in HScroll3 and the
            ' sixth in HScroll2.
            s &= String.Join(",", q(10 + i), q(2 + i), q(5 + i), q(3 + i), q(4 + i), q(6 + i), q(i Mod 2), q((i + 1) Mod 2)) & vbCrLf
        Next
        Return s & """0"",""0"",""8"",""30"",""17"",""45""" & vbCrLf
    End Function

    <Fact>
    Public Sub LoadShowsTheSettingsFileAndIniFileWrtWritesItBack()
        Ui.Run(Sub()
                   ' Start deletes the file again after the screen has loaded it.
                   Dim f As Form1 = Ui.Start(Ini())
                   Dim i As Short
                   For i = 0 To 5
                       Assert.Equal("cam" & i, f.Text4(i).Text)
                       Assert.Equal("cam" & i, capjdir(i))
                       Assert.Equal("/tmp/snd" & i, f.Text2(i).Text)
                       Assert.Equal(Formats(i Mod 4), f.Label5(i).Text)
                       Assert.Equal(Comps(i Mod 4), f.Label9(i).Text)
                       Assert.Equal(i Mod 2, CInt(f.Check1(i).CheckState))
                       Assert.Equal((i + 1) Mod 2, CInt(f.Check2(i).CheckState))
                       ' ChkBox2arry must hold the same states as Check2.
                       Assert.Equal((i + 1) Mod 2, CInt(ChkBox2arry(i).CheckState))
                       Assert.Equal({10 + i, 2 + i, 5 + i, 3 + i, 6 + i, 4 + i}, {f.HScroll4(i).Value, f.VScroll2(i).Value, f.VScroll1(i).Value, f.HScroll1(i).Value, f.HScroll2(i).Value, f.HScroll3(i).Value})
                   Next
                   Assert.True(form2obj.RadioButton2.Checked)
                   Assert.Equal("/tmp/in\", aviindir)
                   ' IniFileWrt asks for confirmation, so the Yes answer is queued first.
                   Ui.Answer(DialogResult.Yes)
                   IniFileWrt(form2obj)
                   ' The round trip must be exact, including Str's leading spaces.
                   Assert.Equal(Ini(), File.ReadAllText(IO.Path.Combine(windir, "VBNETDX.ini")))
                   File.Delete(IO.Path.Combine(windir, "VBNETDX.ini"))
               End Sub)
    End Sub

    <Fact>
    Public Sub WithoutASettingsFileTheDesignersValuesStand()
        Ui.Run(Sub()
                   ' Cleared first so the test sees loading without a file set them to empty
                   ' strings.
                   aviindir = Nothing
                   aviotdir = Nothing
                   Dim f As Form1 = Ui.Start()
                   Assert.Equal("", aviindir)
                   Assert.Equal("", aviotdir)
                   ' With no file, the designer's values stand, such as 18 for edtrgn(0) and the
                   ' first HScroll4.
                   Assert.Equal(18, edtrgn(0))
                   Assert.Equal(10, edtzom(5))
                   Assert.Equal(18, f.HScroll4(0).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReturnOpensTheSettingsScreenModally()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.Start()
                   For Each opener As Action In {Sub() f.Command3.PerformClick(), Sub() f.menuret.PerformClick()}
                       Dim seen As Boolean = False
                       Ui.Later(Sub()
                                    ' Read inside the modal loop, before the screen is closed.
                                    seen = form2obj.Visible And form2obj.Modal
                                    form2obj.Close()
                                End Sub)
                       opener()
                       Assert.True(seen)
                       ' Closing hides the settings screen without disposing it, so the second
                       ' opener can show the same form2obj.
                       Assert.False(form2obj.IsDisposed)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub VersionShowsTheVersion()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.Start()
                   Ui.Answer(DialogResult.OK)
                   f.Verdisp.PerformClick()
                   Assert.Equal(capdspver, Ui.Said)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpRunsTheViewerWithTheProgramsHelpFile()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.Start()
                   Dim viewer As String = IO.Path.Combine(IO.Path.GetTempPath(), "viewer.sh")
                   Dim seen As String = viewer & ".txt"
                   ' The script appends its first argument and a newline to the seen file.
                   File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$1"" >> " & seen & vbLf)
                   Shell("chmod +x " & viewer, AppWinStyle.Hide, True)
                   File.Delete(seen)
                   Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
                   ' The menu item and the settings screen's Command6 must each run the viewer
                   ' once, so the help path appears twice.
                   f.menuhdisp.PerformClick()
                   Ui.Later(Sub()
                                form2obj.Command6.PerformClick()
                                form2obj.Close()
                            End Sub)
                   f.Command3.PerformClick()
                   Dim chm As String = mydir & "VBNETDX.chm"
                   ' Polled because the viewer runs apart from the form's thread.
                   Ui.WaitFor(Function() File.Exists(seen) AndAlso File.ReadAllText(seen) = chm & vbLf & chm & vbLf)
                   Assert.True(File.Exists(chm))
               End Sub)
    End Sub

    <Fact>
    Public Sub RecordingUnitSetsWrtmod()
        Ui.Run(Sub()
                   Ui.Start()
                   form2obj.RadioButton2.PerformClick()
                   ' RadioButton2 sets wrtmod to 1 and RadioButton1 sets it back to 0.
                   Assert.Equal(1, wrtmod)
                   form2obj.RadioButton1.PerformClick()
                   Assert.Equal(0, wrtmod)
               End Sub)
    End Sub
End Class
