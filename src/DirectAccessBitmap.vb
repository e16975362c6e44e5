''' <summary>
''' Direct access to the pixels of a 32 bpp ARGB bitmap. Each LoadBitmap moves the picture down
''' by the given number of rows, so the newest generation is always drawn in the top rows.
''' </summary>
Public Class DirectAccessBitmap

    Dim Bitmap As Bitmap
    Dim Data As Imaging.BitmapData

    ' Pixel values of the whole bitmap, row by row
    Dim Pixels() As Integer

    Public Sub New(ByVal bm As Bitmap)
        Bitmap = bm
    End Sub

    Public Sub LoadBitmap(ByVal Rows As Integer)

        ' Lock bitmap and copy out its pixels
        Data = Bitmap.LockBits(New Rectangle(0, 0, Bitmap.Width, Bitmap.Height), Imaging.ImageLockMode.ReadWrite, Imaging.PixelFormat.Format32bppArgb)
        ReDim Pixels(Bitmap.Width * Bitmap.Height - 1)
        Runtime.InteropServices.Marshal.Copy(Data.Scan0, Pixels, 0, Pixels.Length)

        ' Move picture down, the oldest rows fall off the bottom
        Array.Copy(Pixels, 0, Pixels, Rows * Bitmap.Width, Pixels.Length - Rows * Bitmap.Width)

    End Sub

    ''' <summary>
    ''' Pixel 1 is the top left one; the top rows follow each other left to right.
    ''' </summary>
    Public WriteOnly Property Pixel(ByVal i As Integer) As Integer
        Set(ByVal value As Integer)
            Pixels(i - 1) = value
        End Set
    End Property

    Public Sub UnloadBitmap()

        ' Copy pixels back and unlock bitmap
        Runtime.InteropServices.Marshal.Copy(Pixels, 0, Data.Scan0, Pixels.Length)
        Bitmap.UnlockBits(Data)

    End Sub

End Class
