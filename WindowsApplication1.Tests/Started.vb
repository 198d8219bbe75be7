Imports System.Reflection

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

    Protected ReadOnly Property Viewer As AxPICTUREVIEWERPROLib.AxPictureViewerPro
        Get
            Return Form.PictureViewerPro1
        End Get
    End Property

    ''' <summary>
    ''' The control inside the viewer's host, where the mouse acts.
    ''' </summary>
    Protected ReadOnly Property View As Control
        Get
            Return Form.PictureViewerPro1.Controls(0)
        End Get
    End Property

    ''' <summary>
    ''' What the viewer shows, as drawn on the screen.
    ''' </summary>
    Protected Function Shown() As Bitmap
        Application.DoEvents()
        Dim shot As New Bitmap(View.Width, View.Height)
        View.DrawToBitmap(shot, New Rectangle(0, 0, View.Width, View.Height))
        Return shot
    End Function

    ''' <summary>
    ''' How many pixels of the colour given the viewer shows inside the area.
    ''' </summary>
    Protected Function CountShown(ByVal color As Color, ByVal area As Rectangle) As Integer
        Dim count As Integer = 0
        Using shot As Bitmap = Shown()
            For y As Integer = area.Top To area.Bottom - 1
                For x As Integer = area.Left To area.Right - 1
                    If shot.GetPixel(x, y).ToArgb() = color.ToArgb() Then count += 1
                Next
            Next
        End Using
        Return count
    End Function

    ''' <summary>
    ''' A mouse event on the viewer, as the window system would raise it ("Down", "Move", "Up").
    ''' </summary>
    Protected Sub Mouse(ByVal kind As String, ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod("OnMouse" & kind, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(View, New Object() {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    ''' <summary>
    ''' Answers the next modal dialog that opens: answer gets the dialog's form, then it closes
    ''' with the result given.
    ''' </summary>
    Protected Sub AnswerDialog(ByVal result As DialogResult, Optional ByVal answer As Action(Of Form) = Nothing)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open IsNot Form AndAlso open.Visible AndAlso open.Modal Then
                                           timer.Stop()
                                           If answer IsNot Nothing Then answer(open)
                                           open.DialogResult = result
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Presses a colour button and picks the colour given in the colour dialog it opens.
    ''' </summary>
    Protected Sub PickColor(ByVal button As Button, ByVal color As Color)
        Form.ColorDialog1.Color = color
        AnswerDialog(DialogResult.OK)
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Types a file's path into an open file dialog's "File name:" box and presses Open.
    ''' </summary>
    Protected Shared Sub ChooseFile(ByVal dialog As Form, ByVal file As String)
        Dim name As ComboBox = dialog.Controls.OfType(Of ComboBox)().Last(Function(box) box.GetType() Is GetType(ComboBox))
        name.Text = file
        CType(dialog.AcceptButton, Button).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub
End Class
