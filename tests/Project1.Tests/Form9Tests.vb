Imports System.IO

''' <summary>
''' Exercises the screen opened by the settings screen's Button2. The tests open it, check the date
''' combo boxes it preselects, search a temporary folder of empty files, and save settings to the
''' ini file beside the program. Each test fills controls and clicks buttons with PerformClick, then
''' reads the List1 rows, the count in Text3 and the log in Text13. Steps inside a modal screen are
''' queued with Ui.Later before the click that opens that screen. Message boxes are answered by
''' calling Ui.Answer before the click that shows them.
''' </summary>
Public Class Form9Tests
    Private Shared Sub MakeFile(ByVal dir As String, ByVal name As String, ByVal size As Integer)
        ' The file is all zero bytes, so only its name and length matter to the search.
        File.WriteAllBytes(IO.Path.Combine(dir, name), New Byte(size - 1) {})
    End Sub

    Private Shared Function Rows(ByVal f As Form9) As String()
        ' Turns List1's items into text so whole rows, with number, name and size, can be compared
        ' as one array.
        Return f.List1.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub AviSakuseiOpensFormNineAndItsEndOrCloseBoxEnablesTheCaptureScreen()
        Ui.Run(Sub()
                   Dim dir As String = Ui.NewDir()
                   Dim f As Form1 = Ui.Start()
                   Dim seen As New List(Of Object)
                   ' Queued before f.Command3 opens the settings screen modally, so these steps
                   ' run inside its modal loop; closing the settings screen at the end lets that
                   ' click return.
                   Ui.Later(Sub()
                                Try
                                    form2obj.Button2.PerformClick()
                                    Dim f9 As Form9 = Form9.DefInstance
                                    ' Expected True then False: the new screen shows and the
                                    ' capture screen is disabled meanwhile.
                                    seen.AddRange({f9.Visible, f.Enabled})
                                    ' Typed without a trailing separator; after reopening,
                                    ' TextBox7 comes back with a backslash added while Text5 stays
                                    ' as typed.
                                    f9.TextBox7.Text = dir
                                    f9.Text5.Text = dir
                                    f9.Command3.PerformClick()
                                    ' Command3 disposes the screen and enables the capture screen
                                    ' again.
                                    seen.AddRange({f9.IsDisposed, f.Enabled})
                                    form2obj.Button2.PerformClick()
                                    f9 = Form9.DefInstance
                                    seen.AddRange({f9.TextBox7.Text, f9.Text5.Text, f.Enabled})
                                    f9.Close()
                                    seen.Add(f.Enabled)
                                Catch ex As Exception
                                    seen.Add(ex)
                                End Try
                                form2obj.Close()
                            End Sub)
                   f.Command3.PerformClick()
                   Assert.Equal({True, False, True, True, dir & "\", dir, False, True}, seen)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpeningPreselectsTodayAndTheStartDayListFollowsTheStartMonth()
        Ui.Run(Sub()
                   Dim f As Form9 = Ui.OpenForm9()
                   ' Year and start month are today's, the end month follows today, the start day
                   ' is 01 and the end day is today.
                   Assert.Equal(Today.ToString("yyyy"), f._Combo1_0.Text)
                   Assert.Equal(Today.ToString("MM"), f._Combo2_0.Text)
                   Assert.Equal(Today.ToString("MM"), f.ComboBox1.Text)
                   Assert.Equal("01", f._Combo3_0.Text)
                   Assert.Equal(Today.ToString("dd"), f._Combo3_1.Text)
                   ' The start day is set before the year and month change, so the test sees
                   ' whether it survives the day list being rebuilt.
                   f._Combo3_0.Text = "15"
                   f._Combo1_0.Text = "2028"
                   f._Combo2_0.Text = "02"
                   ' February 2028 is a leap month, giving 29 start days, while the end day list
                   ' keeps 31.
                   Assert.Equal(29, f._Combo3_0.Items.Count)
                   Assert.Equal(31, f._Combo3_1.Items.Count)
                   f._Combo1_0.Text = "2027"
                   ' 2027 is not a leap year: 28 days, and the chosen 15 stays.
                   Assert.Equal(28, f._Combo3_0.Items.Count)
                   Assert.Equal("15", f._Combo3_0.Text)
                   f.Command3.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchListsTheChosenCamerasFilesOfTheRange()
        Ui.Run(Sub()
                   Dim dir As String = Ui.NewDir()
                   ' 2500 bytes lists as 2 KB, 1000 as 1 KB and 12345 as 12 KB.
                   MakeFile(dir, "WEBSAV0_20260310_0900.cap", 2500)
                   MakeFile(dir, "WEBSAV0_20260310_1330.cap", 1000)
                   MakeFile(dir, "WEBSAV0_20260311_0815.cap", 12345)
                   ' The 12th is outside the range and WEBSAV1 belongs to another camera, so
                   ' neither is listed.
                   MakeFile(dir, "WEBSAV0_20260312_0815.cap", 1)
                   MakeFile(dir, "WEBSAV1_20260310_1000.cap", 1)
                   ' WEBLIB files are found only by the RadioButton8 search.
                   MakeFile(dir, "WEBLIB0.CAP", 3000)
                   MakeFile(dir, "WEBLIB4.CAP", 4000)
                   Dim f As Form9 = Ui.OpenForm9()
                   f.TextBox7.Text = dir
                   f.RadioButton11.PerformClick()
                   Ui.SetRange(f, "2026", "03", "10", "03", "11")
                   f.Command2.PerformClick()
                   ' Each row is a number right-aligned in three characters, the name, then the
                   ' size right-aligned.
                   Assert.Equal({"  1 WEBSAV0_20260310_0900.cap       2 KB", "  2 WEBSAV0_20260310_1330.cap       1 KB", "  3 WEBSAV0_20260311_0815.cap      12 KB"}, Rows(f))
                   Assert.Equal(" 3 件", f.Text3.Text)
                   Assert.Contains("１号機 時間単位の保存ファイル検索開始", f.Text13.Text)
                   Assert.Contains("１号機 時間単位の保存ファイル検索終了 3 件", f.Text13.Text)

                   f.RadioButton12.PerformClick()
                   ' Over the same range the day search returns two rows, with the file of the
                   ' 11th second.
                   f.Command2.PerformClick()
                   Assert.Equal(2, f.List1.Items.Count)
                   Assert.Equal("  2 WEBSAV0_20260311_0815.cap      12 KB", Rows(f)(1))
                   Assert.Contains("１号機 日単位の保存ファイル検索終了 2 件", f.Text13.Text)

                   f.RadioButton8.PerformClick()
                   f.Command2.PerformClick()
                   Assert.Equal({"  1 WEBLIB0.CAP       3 KB", "  2 WEBLIB4.CAP       4 KB"}, Rows(f))
                   Assert.Contains("録画ファイル検索終了 2 件", f.Text13.Text)

                   ' _Command9_0 checks every row and _Command9_1 unchecks them all.
                   f._Command9_0.PerformClick()
                   Assert.Equal(2, f.List1.CheckedItems.Count)
                   f._Command9_1.PerformClick()
                   Assert.Equal(0, f.List1.CheckedItems.Count)
                   f.RadioButton7.PerformClick()
                   f.Command3.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchRules()
        Ui.Run(Sub()
                   ' An end day before the start day lies in the next year.
                   Dim dir As String = Ui.NewDir()
                   MakeFile(dir, "WEBSAV0_20261231_2300.cap", 1)
                   MakeFile(dir, "WEBSAV0_20270101_0100.cap", 1)
                   Dim f As Form9 = Ui.OpenForm9()
                   f.TextBox7.Text = dir
                   f.RadioButton11.PerformClick()
                   ' End month 01 lies before start month 12, so the end falls in 2027 and both
                   ' files match.
                   Ui.SetRange(f, "2026", "12", "31", "01", "01")
                   f.Command2.PerformClick()
                   Assert.Equal(2, f.List1.Items.Count)

                   ' The search stops at 100 files and the log turns red.
                   Dim h As Integer
                   For h = 0 To 100
                       ' File h is on day 10 + h \ 24 at hour h Mod 24: h = 100 gives
                       ' WEBSAV0_20260314_0400.cap, so 101 files lie in range.
                       MakeFile(dir, "WEBSAV0_202603" & Format(10 + h \ 24, "00") & "_" & Format(h Mod 24, "00") & "00.cap", 1)
                   Next
                   Ui.SetRange(f, "2026", "03", "10", "03", "20")
                   f.Command2.PerformClick()
                   Assert.Equal(100, f.List1.Items.Count)
                   Assert.Contains("検索ファイルが100件を以上です", f.Text13.Text)
                   Assert.Equal(Drawing.Color.FromArgb(255, 0, 0).ToArgb(), f.Text13.BackColor.ToArgb())

                   ' A missing folder is said and nothing is searched.
                   f.TextBox7.Text = IO.Path.Combine(dir, "none")
                   ' Set before the click, because the message box blocks until it is answered.
                   Ui.Answer(DialogResult.OK)
                   f.Command2.PerformClick()
                   Assert.Equal("検索する[" & f.TextBox7.Text & "]がデレクトリがありません", Ui.Said)
                   ' The previous 100 rows remain, so the list was not cleared.
                   Assert.Equal(100, f.List1.Items.Count)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveSettingsWritesTheIniFileWhenAnsweredYes()
        Ui.Run(Sub()
                   Dim ini As String = IO.Path.Combine(Ui.ProgramDir(), "VBNETDX.ini")
                   Dim dir As String = Ui.NewDir()
                   Dim f As Form9 = Ui.OpenForm9()
                   f.TextBox7.Text = dir
                   f.Command2.PerformClick()
                   f.RadioButton12.PerformClick()
                   f.RadioButton8.PerformClick()
                   f.RadioButton10.PerformClick()
                   f.Check1.Checked = True
                   ' Button2 asks before writing; No leaves no file.
                   Ui.Answer(DialogResult.No)
                   f.Button2.PerformClick()
                   Assert.False(File.Exists(ini))
                   Ui.Answer(DialogResult.Yes)
                   f.Button2.PerformClick()
                   Dim lines() As String = File.ReadAllLines(ini)
                   ' Deleted before the checks so a failing check leaves no ini behind.
                   File.Delete(ini)
                   Assert.Equal("""" & capdspver & """", lines(0))
                   Assert.Equal("""" & dir & "\""", lines(8))
                   Assert.Equal("""1"",""1"",""4"",""1""", lines(10))
                   f.RadioButton7.PerformClick()
                   f.Close()
               End Sub)
    End Sub
End Class
