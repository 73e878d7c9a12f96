''' <summary>
''' Checks that the form lists screens and view modes in order, and that selections made before
''' closing come back on a fresh form through saved settings.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub ListsScreensAndViews()
        Using f As New Form1
            f.Show()
            Assert.Equal(Screen.AllScreens.Select(Function(s) s.DeviceName), f.cmbDisplay.Items.Cast(Of String))
            Assert.Equal({"Fit page", "Fit width"}, f.cmbView.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub RemembersChoices()
        ' Saving 0 first means a later 1 can only come from the close below.
        Settings.Default.cmbDisplaySelectedIndex = 0
        Settings.Default.cmbView = 0
        Settings.Default.Save()
        Using f As New Form1
            f.Show()
            ' Index 1 needs a second attached screen to exist.
            f.cmbDisplay.SelectedIndex = 1
            f.cmbView.SelectedIndex = 1
            f.Close()
        End Using
        Settings.Default.Reload()
        Using f As New Form1
            f.Show()
            Assert.Equal(1, f.cmbDisplay.SelectedIndex)
            Assert.Equal(1, f.cmbView.SelectedIndex)
        End Using
    End Sub
End Class
