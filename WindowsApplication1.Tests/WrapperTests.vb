Imports AxPICTUREVIEWERPROLib

Public Class WrapperTests

    <Fact>
    Public Sub BeforeItsControlIsCreatedTheWrapperRefusesCallsAndKeepsItsColors()
        Using viewer As New AxPictureViewerPro()
            ' Without a parent form the control is never created, so a method call throws an
            ' exception that names the call.
            Dim refused As Exception = Record.Exception(Sub() viewer.LoadImage("cat.jpg"))
            Assert.IsType(Of ActiveXStandIn.AxHost.InvalidActiveXStateException)(refused)
            Assert.Contains("LoadImage", refused.Message)
            Assert.IsType(Of ActiveXStandIn.AxHost.InvalidActiveXStateException)(Record.Exception(Sub() viewer.ShowBorder = True))
            ' BackColor set before creation is kept and read back, while setting ShowBorder
            ' throws.
            viewer.BackColor = Color.Green
            Assert.Equal(Color.Green, viewer.BackColor)
            Assert.True(viewer.Enabled)
        End Using
    End Sub
End Class
