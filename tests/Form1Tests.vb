Public Class Form1Tests
    <Fact>
    Public Sub ListsScreensAndViews()
        Using f As New Form1
            f.Show()
            Assert.Equal(Screen.AllScreens.Select(Function(s) s.DeviceName), f.cmbDisplay.Items.Cast(Of String))
            Assert.Equal({"Fit page", "Fit width"}, f.cmbView.Items.Cast(Of String))
        End Using
    End Sub
End Class
