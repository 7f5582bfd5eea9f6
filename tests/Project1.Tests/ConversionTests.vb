Imports System.IO

Public Class ConversionTests
    ''' <summary>One record of a recording file: size, 64-byte caption, a black JPEG.</summary>
    Private Shared Sub WriteRecord(ByVal wr As BinaryWriter, ByVal caption As String)
        Dim ms As New MemoryStream()
        Using bmp As New Drawing.Bitmap(64, 48)
            bmp.Save(ms, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        wr.Write(CInt(ms.Length))
        wr.Write(Text.Encoding.ASCII.GetBytes(caption.PadRight(64)))
        wr.Write(ms.ToArray())
    End Sub

    Private Shared Sub WriteCap(ByVal fnm As String, ByVal frames As Integer)
        Using wr As New BinaryWriter(File.Create(fnm))
            Dim i As Integer
            For i = 1 To frames
                ' Captions are ASCII dates such as "2026/03/10 09:00:01"; for frames up to 9 the
                ' trailing digit is the frame number.
                WriteRecord(wr, "2026/03/10 09:00:0" & i)
            Next
        End Using
    End Sub

    ''' <summary>Form9 with a search done in dir for 2026/03/10, AVIDIR avidir, all rows checked.</summary>
    Private Shared Function Searched(ByVal dir As String, ByVal avidir As String) As Form9
        Dim f As Form9 = Ui.OpenForm9()
        f.TextBox7.Text = dir
        f.Text5.Text = avidir
        f.RadioButton11.PerformClick()
        ' Limits the search to 2026/03/10, the date in the file names WriteCap is given.
        Ui.SetRange(f, "2026", "03", "10", "03", "10")
        f.Command2.PerformClick()
        f._Command9_0.PerformClick()
        Return f
    End Function

    Private Shared Sub Convert(ByVal f As Form9)
        f.Command5.PerformClick()
        Ui.WaitFor(Function() f.Command5.Enabled)
    End Sub

    <Fact>
    Public Sub ConvertsTheCheckedRecordingsToAvi()
        Ui.Run(Sub()
                   Dim dir As String = Ui.NewDir()
                   Dim avidir As String = Ui.NewDir()
                   WriteCap(IO.Path.Combine(dir, "WEBSAV0_20260310_0900.cap"), 3)
                   WriteCap(IO.Path.Combine(dir, "WEBSAV0_20260310_1000.cap"), 2)
                   Dim f As Form9 = Searched(dir, avidir)
                   ' The choices set below (frame rate 2 in Combo4, captions on with Check1, "右下"
                   ' in Combo5) become aviconv's frm and day; day 4 puts the caption in the bottom
                   ' right.
                   f.RadioButton9.PerformClick()
                   f.Combo4.Text = "2"
                   f.Check1.Checked = True
                   f.Combo5.Text = "右下"
                   Convert(f)
                   Assert.EndsWith("AVIファイル変換終了" & vbCrLf, f.Text13.Text)
                   Assert.Equal(" 2 件", f.Text6.Text)
                   Assert.Equal(" 2 件", f.Text7.Text)
                   ' The last file converted is the one shown, so the 10:00 recording, converted
                   ' after the 09:00 one, is displayed.
                   Assert.Equal("WEBSAV0_20260310_1000.cap", f.Text11.Text)
                   Assert.Equal("WEBSAV0_20260310_1000.AVI", f.Text9.Text)
                   Assert.NotEqual("", f.Text10.Text)
                   Assert.NotEqual("", f.Text12.Text)
                   For Each n As Integer In {3, 2}
                       ' 12 - n maps the frame counts to file names: n = 3 gives "09" for the
                       ' 09:00 file and n = 2 gives "10".
                       Dim avi() As Byte = File.ReadAllBytes(IO.Path.Combine(avidir, "WEBSAV0_20260310_" & Format(12 - n, "00") & "00.AVI"))
                       Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(avi, 0, 4))
                       ' Offsets 64 and 68 are the avih width and height; 132 is the strh rate
                       ' field (the avih chunk ends at 88, and strh's fields begin at 116 after
                       ' its list and type headers), here frm = 2.
                       Assert.Equal({n, 640, 480, 2}, {BitConverter.ToInt32(avi, 48), BitConverter.ToInt32(avi, 64), BitConverter.ToInt32(avi, 68), BitConverter.ToInt32(avi, 132)})
                       ' The date stands in the bottom right corner of the black frame.
                       Using frame As New Drawing.Bitmap(New MemoryStream(avi, 232, BitConverter.ToInt32(avi, 228)))
                           ' The first frame's chunk starts at 224 with its fourcc, its length is
                           ' at 228 and the JPEG at 232; pixel (639, 479) lies in the black box
                           ' behind the caption.
                           Assert.True(frame.GetPixel(639, 479).GetBrightness() < 0.2)
                           ' The font height is Math.Max(8, 480 \ 24) = 20 pixels, so row 470
                           ' falls inside the bottom caption and must hold white text, while row
                           ' 10 at the top must not.
                           Assert.True(Enumerable.Range(0, 640).Any(Function(x) frame.GetPixel(x, 470).GetBrightness() > 0.7))
                           Assert.False(Enumerable.Range(0, 640).Any(Function(x) frame.GetPixel(x, 10).GetBrightness() > 0.7))
                       End Using
                   Next

                   ' With the WEBLIB option chosen, the one-frame WEBLIB0.CAP is converted, and
                   ' its AVI name is built from a date rather than kept from the source name.
                   WriteCap(IO.Path.Combine(dir, "WEBLIB0.CAP"), 1)
                   f.RadioButton8.PerformClick()
                   f.Command2.PerformClick()
                   f._Command9_0.PerformClick()
                   Convert(f)
                   Assert.StartsWith("WEBLIB0" & hzkset(Now.Year, Now.Month, Now.Day, 0, 0).Substring(0, 10), f.Text9.Text)
                   Assert.Matches("^WEBLIB0_\d{8}_\d{4}\.AVI$", f.Text9.Text)
                   Assert.True(File.Exists(IO.Path.Combine(avidir, f.Text9.Text)))
                   f.RadioButton7.PerformClick()
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ConversionErrorsAreSaid()
        Ui.Run(Sub()
                   Dim dir As String = Ui.NewDir()
                   Dim avidir As String = Ui.NewDir()
                   ' A recording with no frames leaves aviconv with an empty index, so it deletes
                   ' the half-written AVI and reports 2, the failure shown in red.
                   WriteCap(IO.Path.Combine(dir, "WEBSAV0_20260310_0900.cap"), 0)
                   Dim f As Form9 = Searched(dir, avidir)
                   Convert(f)
                   Assert.Contains("WEBSAV0_20260310_0900.cap変換が異常終了しました", f.Text13.Text)
                   Assert.Equal(Drawing.Color.FromArgb(255, 0, 0).ToArgb(), f.Text13.BackColor.ToArgb())
                   Assert.Empty(Directory.GetFiles(avidir))

                   ' With the rows unchecked, Command5 has nothing to convert and says so in a
                   ' message box, which Ui.Answer closes.
                   f._Command9_1.PerformClick()
                   Ui.Answer(DialogResult.OK)
                   f.Command5.PerformClick()
                   Assert.Equal("変換するファイルが有りません", Ui.Said)

                   f._Command9_0.PerformClick()
                   ' An output folder that does not exist is refused before any conversion starts.
                   f.Text5.Text = IO.Path.Combine(avidir, "none")
                   Ui.Answer(DialogResult.OK)
                   f.Command5.PerformClick()
                   Assert.Equal("ＡＶＩ出力先" & f.Text5.Text & "]がデレクトリがありません", Ui.Said)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelStopsTheConversion()
        Ui.Run(Sub()
                   Dim dir As String = Ui.NewDir()
                   Dim avidir As String = Ui.NewDir()
                   Dim fifo As String = IO.Path.Combine(dir, "WEBSAV0_20260310_0900.cap")
                   ' A FIFO makes aviconv's next ReadBytes block after the first record, holding
                   ' the conversion open until the cancel is in.
                   Shell("mkfifo " & fifo, AppWinStyle.Hide, True)
                   Dim cancelled As New Threading.ManualResetEvent(False)
                   Dim feeder As New Threading.Thread(Sub()
                                                          ' Opening a FIFO for writing blocks until a reader
                                                          ' opens it, so the feeder runs on its own thread and
                                                          ' waits there for the conversion.
                                                          Using wr As New BinaryWriter(New FileStream(fifo, FileMode.Open, FileAccess.Write, FileShare.ReadWrite))
                                                              WriteRecord(wr, "2026/03/10 09:00:00")
                                                              wr.Flush()
                                                              cancelled.WaitOne()
                                                          End Using
                                                      End Sub)
                   feeder.Start()
                   Dim f As Form9 = Searched(dir, avidir)
                   f.Command5.PerformClick()
                   Ui.WaitFor(Function() avistatus = 2)
                   Ui.Answer(DialogResult.Yes)
                   f.Command7.PerformClick()
                   ' Releasing the feeder closes the FIFO, so the blocked read returns short, the
                   ' loop ends, and with avicancel set aviconv deletes the AVI and reports 3.
                   cancelled.Set()
                   Ui.WaitFor(Function() f.Command5.Enabled)
                   Assert.Contains("WEBSAV0_20260310_0900.cap変換を中止しました", f.Text13.Text)
                   Assert.Equal(Drawing.Color.FromArgb(0, 255, 0).ToArgb(), f.Text13.BackColor.ToArgb())
                   Assert.Empty(Directory.GetFiles(avidir))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub DirChoosesTheFolderOfTheChosenFile()
        Ui.Run(Sub()
                   Dim dir As String = Ui.NewDir()
                   Dim chosen As String = IO.Path.Combine(dir, "WEBLIB0.CAP")
                   File.WriteAllText(chosen, "")
                   Dim f As Form9 = Ui.OpenForm9()
                   For Each pair In {Tuple.Create(f.Button1, f.TextBox7), Tuple.Create(f.Command6, f.Text5)}
                       pair.Item2.Text = dir
                       ' The dialog is modal, so answering it is queued to run once the button's
                       ' click has opened it.
                       Ui.Later(Sub() FileDialog("Cancel", ""))
                       pair.Item1.PerformClick()
                       Assert.Equal(dir, pair.Item2.Text)
                       Ui.Later(Sub() FileDialog("Open", chosen))
                       pair.Item1.PerformClick()
                       ' The chosen file's folder is expected in backslash form with a trailing
                       ' backslash.
                       Assert.Equal(dir.Replace("/", "\") & "\", pair.Item2.Text)
                   Next
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>In the open file dialog, types fnm as the file name and presses the button named.</summary>
    Private Shared Sub FileDialog(ByVal button As String, ByVal fnm As String)
        Dim dlg As Form = Application.OpenForms.Cast(Of Form).First(Function(o) o.GetType().Name = "DialogForm")
        Dim controls = dlg.Controls.Cast(Of Control)
        ' The last ComboBox on the dialog is taken to be the file-name box.
        controls.Last(Function(c) c.GetType() Is GetType(ComboBox)).Text = fnm
        CType(controls.First(Function(c) TypeOf c Is Button AndAlso c.Text = button), Button).PerformClick()
    End Sub
End Class
