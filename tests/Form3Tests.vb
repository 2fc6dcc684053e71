Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports WebImager
Imports Xunit

Public Class Form3Tests
    <Fact>
    Public Sub ShowsTheImageFileAndFitsTheWindowToIt()
        Dim file As String = Path.GetTempFileName()
        Using picture As New Bitmap(120, 80)
            ' Overwrites the empty temp file with a 120 by 80 PNG, which Form3 is given as its
            ' path.
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        Using window As New Form3(file)
            window.Show()
            Dim box = CType(window.Controls("PictureBox1"), PictureBox)
            Assert.Equal(New Size(120, 80), box.Image.Size)
            Assert.Equal(New Point(5, 5), box.Location)
            Assert.Equal(New Size(120, 80), box.ClientSize)
            ' Expected width is 5 + 120 + 5 = 130; height is 5 + 80 + 10 = 95.
            Assert.Equal(New Size(130, 95), window.ClientSize)
        End Using
        ' Reached only when every assertion passes, so a failure leaves the temp file behind.
        IO.File.Delete(file)
    End Sub
End Class
