' Stand-in for usbdxdll.dll, the camera's Windows DLL (a device that can't be had): the functions
' of it that Project1's jobs call. The camera gives a plain test picture.
Option Strict Off
Option Explicit On
Imports System.Drawing

Public Module usbdxdll
    Private frmsize As New Size(640, 480)

    ''' <summary>
    ''' The frame size for the next capture: fmt is the position in Form2's Format list. cmp is
    ''' not used.
    ''' </summary>
    Public Function PreViewFmtSet(ByVal fmt As Integer, ByVal cmp As Integer) As Integer
        frmsize = fmtsize(fmt)
        Return 0
    End Function

    ''' <summary>
    ''' A new frame in the map view: a fill colour that depends on usbno, with usbno and the time
    ''' drawn on it.
    ''' </summary>
    Public Function WriteMapView(ByVal usbno As Integer) As Integer
        Dim bmp As New Bitmap(frmsize.Width, frmsize.Height)
        Using g As Graphics = Graphics.FromImage(bmp), font As New Font(FontFamily.GenericSansSerif, frmsize.Height \ 12, GraphicsUnit.Pixel)
            g.Clear(Color.FromArgb(80 + 25 * (usbno Mod 6), 160, 230 - 25 * (usbno Mod 6)))
            g.DrawString("USB" & usbno & " " & Now.ToString("yyyy/MM/dd HH:mm:ss"), font, Brushes.Black, 0, 0)
        End Using
        mapviewset(bmp)
        Return 0
    End Function
End Module
