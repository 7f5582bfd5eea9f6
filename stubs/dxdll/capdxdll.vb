' Stand-in for capdxdll.dll, a Windows DLL that can't be had: the functions of it that Project1's
' jobs call, under their declared names, parameters and Integer results.
Option Strict Off
Option Explicit On
Imports System.Drawing
Imports System.Collections.Generic
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms

Public Module capdxdll
    ''' <summary>Conversion state for CapAviRtchk: 0 converting, 1 finished, 2 failed, 3 cancelled.</summary>
    Private avists As Integer
    Private avicancel As Boolean
    ''' <summary>The map view: the current bitmap, shared with usbdxdll.</summary>
    Friend mapview As Bitmap
    Private dispwnd As New Dictionary(Of Integer, PictureBox)

    ''' <summary>
    ''' Backslashes to slashes, as MONO_IOMAP does for the program's own file calls.
    ''' </summary>
    Friend Function unixpath(ByVal fnm As String) As String
        Return fnm.Replace("\", "/")
    End Function

    ''' <summary>
    ''' A file-open dialog: title fnm, filter the vbLf-separated description and pattern pairs,
    ''' starting in inidir. On OK the chosen file's full path, with backslashes, goes into the Text
    ''' of the control whose handle is wnd, and 0 is returned; on Cancel 1.
    ''' </summary>
    Public Function GetDirName(ByVal inidir As String, ByVal fnm As String, ByVal filter_Renamed As String, ByVal wnd As Integer) As Integer
        Using dlg As New OpenFileDialog()
            dlg.Title = fnm
            dlg.Filter = String.Join("|", filter_Renamed.TrimEnd(ControlChars.Lf).Split(ControlChars.Lf))
            dlg.InitialDirectory = unixpath(inidir)
            If dlg.ShowDialog() <> DialogResult.OK Then Return 1
            Control.FromHandle(New IntPtr(wnd)).Text = dlg.FileName.Replace("/", "\")
        End Using
        Return 0
    End Function

    ''' <summary>
    ''' Starts converting the recording capfnm to the AVI avifnm in the background and returns 0:
    ''' frm frames a second, each frame scaled to the size typ names (1 1920*1080, 2 1280*720,
    ''' 3 640*480, 4 320*240) and, when day is 1 to 4, its caption drawn in the top left, bottom
    ''' left, top right or bottom right corner. wnd and dwnd are not used.
    ''' </summary>
    Public Function CapToAviConv(ByVal wnd As Integer, ByVal capfnm As String, ByVal avifnm As String, ByVal dwnd As Integer, ByVal typ As Integer, ByVal frm As Integer, ByVal day_Renamed As Integer) As Integer
        Dim size As Size = fmtsize(typ)
        avicancel = False
        Volatile.Write(avists, 0)
        Dim th As New Thread(Sub() Volatile.Write(avists, aviconv(unixpath(capfnm), unixpath(avifnm), size, frm, day_Renamed)))
        th.IsBackground = True
        th.Start()
        Return 0
    End Function

    Public Function CapAviRtchk() As Integer
        Return Volatile.Read(avists)
    End Function

    ''' <summary>
    ''' Asks the running conversion to stop; it removes its unfinished file and reports 3.
    ''' </summary>
    Public Function CapAviCancel() As Integer
        avicancel = True
        Return 0
    End Function

    Public Function Bmp_Mapview_Open(ByVal ver As Integer, ByVal rev As Integer) As Integer
        mapviewset(New Bitmap(640, 480))
        Return 0
    End Function

    Public Function Bmp_Mapview_Close() As Integer
        mapviewset(Nothing)
        Return 0
    End Function

    ''' <summary>
    ''' Makes bmp the map view, freeing the one before.
    ''' </summary>
    Friend Sub mapviewset(ByVal bmp As Bitmap)
        If mapview IsNot Nothing Then mapview.Dispose()
        mapview = bmp
    End Sub

    ''' <summary>
    ''' Turns the map view by (angle - 18) * 10 degrees and enlarges it (11 - scal) times about its
    ''' centre, keeping its size.
    ''' </summary>
    Public Function BmpScalConv(ByVal angle As Integer, ByVal scal As Integer) As Integer
        Dim w As Integer = mapview.Width
        Dim h As Integer = mapview.Height
        Dim bmp As New Bitmap(w, h)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.TranslateTransform(w / 2, h / 2)
            g.RotateTransform((angle - 18) * 10)
            g.ScaleTransform(11 - scal, 11 - scal)
            g.TranslateTransform(-w / 2, -h / 2)
            g.DrawImage(mapview, 0, 0, w, h)
        End Using
        mapviewset(bmp)
        Return 0
    End Function

    ''' <summary>
    ''' Brightness times (21 - col) / 20, and red, green and blue each times its value / 10.
    ''' </summary>
    Public Function BmpColChange(ByVal col As Integer, ByVal rcol As Integer, ByVal gcol As Integer, ByVal bcol As Integer) As Integer
        Dim b As Single = (21 - col) / 20
        Dim m As New ColorMatrix()
        m.Matrix00 = b * rcol / 10
        m.Matrix11 = b * gcol / 10
        m.Matrix22 = b * bcol / 10
        Dim bmp As New Bitmap(mapview.Width, mapview.Height)
        Using g As Graphics = Graphics.FromImage(bmp), attr As New ImageAttributes()
            attr.SetColorMatrix(m)
            g.DrawImage(mapview, New Rectangle(0, 0, bmp.Width, bmp.Height), 0, 0, bmp.Width, bmp.Height, GraphicsUnit.Pixel, attr)
        End Using
        mapviewset(bmp)
        Return 0
    End Function

    ''' <summary>
    ''' Display dpno is the picture box whose handle is dspwnd.
    ''' </summary>
    Public Function BitDispWindSet(ByVal dpno As Integer, ByVal dspwnd As Integer) As Integer
        dispwnd(dpno) = Control.FromHandle(New IntPtr(dspwnd))
        Return 0
    End Function

    ''' <summary>
    ''' Shows the map view in display dspno, scaled to the box.
    ''' </summary>
    Public Function BmpDisp(ByVal dspno As Integer) As Integer
        Dim pic As PictureBox = dispwnd(dspno)
        Dim old As Image = pic.Image
        pic.Image = New Bitmap(mapview, pic.ClientSize)
        If old IsNot Nothing Then old.Dispose()
        Return 0
    End Function

    Public Function BmpFileSend(ByVal bmpfnm As String) As Integer
        mapview.Save(unixpath(bmpfnm), ImageFormat.Bmp)
        Return 0
    End Function

    Public Function JpgFileSend(ByVal jpgfnm As String) As Integer
        mapview.Save(unixpath(jpgfnm), ImageFormat.Jpeg)
        Return 0
    End Function

    ''' <summary>
    ''' Appends the map view to the recording file jpgfnm as one record: its size, the caption hzk
    ''' in 64 bytes, and the JPEG of quality typ (0: the encoder's default). uno is not used.
    ''' </summary>
    Public Function JpgWrtLib(ByVal jpgfnm As String, ByVal uno As Integer, ByVal hzk As String, ByVal typ As Integer) As Integer
        Dim ms As New MemoryStream()
        If typ = 0 Then
            mapview.Save(ms, ImageFormat.Jpeg)
        Else
            Dim prm As New EncoderParameters(1)
            prm.Param(0) = New EncoderParameter(Imaging.Encoder.Quality, CLng(typ))
            mapview.Save(ms, Array.Find(ImageCodecInfo.GetImageEncoders(), Function(c) c.FormatID = ImageFormat.Jpeg.Guid), prm)
        End If
        Dim caption(63) As Byte
        Dim text() As Byte = Encoding.UTF8.GetBytes(hzk)
        For i As Integer = 0 To 63
            caption(i) = If(i < text.Length, text(i), CByte(32))
        Next
        Using wr As New BinaryWriter(New FileStream(unixpath(jpgfnm), FileMode.Append, FileAccess.Write, FileShare.ReadWrite))
            wr.Write(CInt(ms.Length))
            wr.Write(caption)
            wr.Write(ms.ToArray())
        End Using
        Return 0
    End Function

    ''' <summary>
    ''' The frame size for a position in the size lists (1 1920*1080, 2 1280*720, 3 640*480,
    ''' 4 320*240; another value 640*480).
    ''' </summary>
    Friend Function fmtsize(ByVal typ As Integer) As Size
        Select Case typ
            Case 1
                Return New Size(1920, 1080)
            Case 2
                Return New Size(1280, 720)
            Case 4
                Return New Size(320, 240)
            Case Else
                Return New Size(640, 480)
        End Select
    End Function

    ''' <summary>
    ''' Converts the .cap file src (records of a 4-byte size, a 64-byte caption and that many bytes
    ''' of JPEG) to an MJPG AVI; returns the state CapAviRtchk reports.
    ''' </summary>
    Private Function aviconv(ByVal src As String, ByVal dst As String, ByVal size As Size, ByVal frm As Integer, ByVal day As Integer) As Integer
        Dim index As New List(Of Integer)
        Dim ok As Boolean = False
        Dim fs As FileStream = Nothing
        Try
            Using rd As New BinaryReader(New FileStream(src, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
                fs = New FileStream(dst, FileMode.Create)
                Dim wr As New BinaryWriter(fs)
                aviheader(wr, size, frm, 0)
                Do
                    Dim head() As Byte = rd.ReadBytes(68)
                    If head.Length < 68 Then Exit Do
                    Dim jpg() As Byte = rd.ReadBytes(BitConverter.ToInt32(head, 0))
                    Dim caption As String = Encoding.UTF8.GetString(head, 4, 64).Trim()
                    Dim frame() As Byte = framejpg(jpg, size, caption, day)
                    index.Add(frame.Length)
                    wr.Write(Encoding.ASCII.GetBytes("00dc"))
                    wr.Write(frame.Length)
                    wr.Write(frame)
                    If frame.Length Mod 2 = 1 Then wr.Write(CByte(0))
                    If avicancel Then Exit Do
                Loop
                If avicancel Then
                    fs.Close()
                    File.Delete(dst)
                    Return 3
                End If
                If index.Count = 0 Then Exit Try
                Dim movisize As Integer = CInt(fs.Position) - 220
                wr.Write(Encoding.ASCII.GetBytes("idx1"))
                wr.Write(index.Count * 16)
                Dim offset As Integer = 4
                For Each length As Integer In index
                    wr.Write(Encoding.ASCII.GetBytes("00dc"))
                    wr.Write(&H10)
                    wr.Write(offset)
                    wr.Write(length)
                    offset += 8 + length + (length Mod 2)
                Next
                Dim riffsize As Integer = CInt(fs.Position) - 8
                fs.Position = 0
                aviheader(wr, size, frm, index.Count)
                fs.Position = 4
                wr.Write(riffsize)
                fs.Position = 216
                wr.Write(movisize)
                fs.Close()
                ok = True
            End Using
        Catch ex As Exception
        End Try
        If ok Then Return 1
        If fs IsNot Nothing Then
            fs.Close()
            File.Delete(dst)
        End If
        Return 2
    End Function

    ''' <summary>
    ''' Writes the 224 bytes from RIFF to the movi list's fourcc for n frames of size, frm a second.
    ''' </summary>
    Private Sub aviheader(ByVal wr As BinaryWriter, ByVal size As Size, ByVal frm As Integer, ByVal n As Integer)
        Dim ascii As Func(Of String, Byte()) = Function(s) Encoding.ASCII.GetBytes(s)
        wr.Write(ascii("RIFF"))
        wr.Write(0)
        wr.Write(ascii("AVI LIST"))
        wr.Write(192)
        wr.Write(ascii("hdrlavih"))
        wr.Write(56)
        For Each v As Integer In {1000000 \ frm, 0, 0, &H10, n, 0, 1, 0, size.Width, size.Height, 0, 0, 0, 0}
            wr.Write(v)
        Next
        wr.Write(ascii("LIST"))
        wr.Write(116)
        wr.Write(ascii("strlstrh"))
        wr.Write(56)
        wr.Write(ascii("vidsMJPG"))
        For Each v As Integer In {0, 0, 0, 1, frm, 0, n, 0, -1, 0}
            wr.Write(v)
        Next
        For Each v As Short In {0, 0, size.Width, size.Height}
            wr.Write(v)
        Next
        wr.Write(ascii("strf"))
        wr.Write(40)
        wr.Write(40)
        wr.Write(size.Width)
        wr.Write(size.Height)
        wr.Write(CShort(1))
        wr.Write(CShort(24))
        wr.Write(ascii("MJPG"))
        For Each v As Integer In {size.Width * size.Height * 3, 0, 0, 0, 0}
            wr.Write(v)
        Next
        wr.Write(ascii("LIST"))
        wr.Write(0)
        wr.Write(ascii("movi"))
    End Sub

    ''' <summary>
    ''' The JPEG frame jpg scaled to size, with caption drawn in the corner day names (1 to 4).
    ''' </summary>
    Private Function framejpg(ByVal jpg() As Byte, ByVal size As Size, ByVal caption As String, ByVal day As Integer) As Byte()
        Using src As Image = Image.FromStream(New MemoryStream(jpg)), bmp As New Bitmap(size.Width, size.Height)
            Using g As Graphics = Graphics.FromImage(bmp), font As New Font(FontFamily.GenericSansSerif, Math.Max(8, size.Height \ 24), GraphicsUnit.Pixel)
                g.DrawImage(src, 0, 0, size.Width, size.Height)
                If day >= 1 And day <= 4 And caption <> "" Then
                    Dim box As SizeF = g.MeasureString(caption, font)
                    Dim x As Single = If(day <= 2, 0, size.Width - box.Width)
                    Dim y As Single = If(day = 1 Or day = 3, 0, size.Height - box.Height)
                    g.FillRectangle(Brushes.Black, x, y, box.Width, box.Height)
                    g.DrawString(caption, font, Brushes.White, x, y)
                End If
            End Using
            Dim ms As New MemoryStream()
            bmp.Save(ms, ImageFormat.Jpeg)
            Return ms.ToArray()
        End Using
    End Function
End Module
