Option Explicit On 

Imports System
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Graphics
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private bm As Bitmap 'This is global to make it easier for Subclasses that use the same bitmap.
    Dim FileName As String

    Sub New(ByVal _Filename As String)
        MyBase.New()
        FileName = _Filename


        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim b As BinaryReader
        Dim data() As Byte
        Dim fi As FileStream = New FileStream(FileName, FileMode.Open, FileAccess.Read)
        Dim BinStream As MemoryStream = New MemoryStream
        b = New BinaryReader(fi)
        ' Whole file is copied into memory so the Bitmap reads from BinStream, not fi, which is
        ' closed below. CInt throws for files over 2 GB.
        data = b.ReadBytes(CInt(fi.Length))
        BinStream.Write(data, 0, CInt(fi.Length))
        b.Close()
        fi.Close()

        PictureBox1.Left = 5
        PictureBox1.Top = 5
        PictureBox1.Image = New Bitmap(BinStream)
        PictureBox1.ClientSize = PictureBox1.Image.Size
        ' A 200x144 image gives a 210x159 client area; PictureBox1 stands 5 pixels from the left and
        ' top and shows the image inside its border at its own size.
        Me.ClientSize = New Size(PictureBox1.Image.Width + 10, PictureBox1.Image.Height + 15)
    End Sub
End Class
