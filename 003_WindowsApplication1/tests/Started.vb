''' <summary>
''' Starts Form1 as the program does: created, shown (which runs Form1_Load) and its messages
''' handled; disposed at the end of each test.
''' </summary>
Public MustInherit Class Started
    Implements IDisposable

    Protected ReadOnly Form As Form1

    Protected Sub New()
        Form = New Form1()
        Form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The picture as Form1 loaded it at start, read straight from the file.
    ''' </summary>
    Protected Shared Function StartPicture() As Bitmap
        Return New Bitmap(Path.Combine(Application.StartupPath, "cat.jpg"))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub
End Class
