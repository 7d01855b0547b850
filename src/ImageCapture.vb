''' <summary>
''' Copies a control's client area into a new bitmap with the GDI BitBlt call, then sends that
''' bitmap to a file picked in a save dialog, to the clipboard, or back to the caller. Each public
''' method calls GrabCapture once, and only ScreenToFile disposes the image afterward.
''' </summary>
Public Class ImageCapture
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean

    Private Function GrabCapture(ByVal ctrl As Control) As Image
        'get a bitmap of the control
        Dim srcG As Graphics
        Dim dstG As Graphics
        Dim dstBmp As Bitmap

        Dim srcHdc As IntPtr
        Dim dstHdc As IntPtr

        srcG = ctrl.CreateGraphics()
        ' The bitmap matches the client area and takes its resolution from the control's Graphics,
        ' and a zero width or height makes this constructor throw.
        dstBmp = New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, srcG)
        dstG = Graphics.FromImage(dstBmp)

        srcHdc = srcG.GetHdc()
        dstHdc = dstG.GetHdc()
        ' &HCC0020 is SRCCOPY, a straight pixel copy from the source origin to the destination
        ' origin.
        BitBlt(dstHdc, 0, 0, ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, srcHdc, 0, 0, &HCC0020)

        ' Handles are released before Dispose, because a Graphics cannot be used while its HDC is
        ' held.
        srcG.ReleaseHdc(srcHdc)
        dstG.ReleaseHdc(dstHdc)
        srcG.Dispose()
        dstG.Dispose()

        GC.Collect()

        Return dstBmp
    End Function

    Public Sub ScreenToFile(ByVal ctrl As Control)
        'save to a file
        ' The pixels are copied before the dialog opens, as the dialog covers them until the
        ' screen is painted again.
        Dim im As Image = GrabCapture(ctrl)
        Dim sd As New SaveFileDialog()
        With sd
            .AddExtension = True
            .Filter = "JPEG (*.jpg)|*.jpg|PNG (*.png)|*.png"
        End With

        If sd.ShowDialog() = DialogResult.OK Then

            ' FilterIndex is 1-based, so 1 selects JPEG and any other value selects PNG.
            Dim ff = If(sd.FilterIndex = 1, System.Drawing.Imaging.ImageFormat.Jpeg, System.Drawing.Imaging.ImageFormat.Png)
            im.Save(sd.FileName, ff)
        End If
        im.Dispose()
    End Sub

    Public Sub ScreenToClipboard(ByVal ctrl As Control)
        'put into the clipboard
        Clipboard.SetImage(GrabCapture(ctrl))
    End Sub

    Public Function ScreenToBitmap(ByVal ctrl As Control) As Bitmap
        'return as an image
        Return CType(GrabCapture(ctrl), Bitmap)
    End Function

    Public Sub New()

    End Sub
End Class
