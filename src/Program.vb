Imports System.Windows.Forms

Module Program
    <STAThread()> Sub Main(ByVal args() As String)
        ' With no command-line argument, args(0) throws IndexOutOfRangeException before any window
        ' opens.
        Application.Run(New Form3(args(0)))
    End Sub
End Module
