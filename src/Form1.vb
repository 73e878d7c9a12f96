''' <summary>
''' Lists each attached screen's device name and two view modes, restores both selections from saved
''' settings on load, and writes them back and saves them when the form closes.
''' </summary>
Public Class Form1
    Inherits Form

    Friend cmbDisplay As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
    Friend cmbView As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Top = 30}

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Controls.AddRange({cmbDisplay, cmbView})
        For Each s In Screen.AllScreens
            cmbDisplay.Items.Add(s.DeviceName)
        Next
        cmbView.Items.AddRange({"Fit page", "Fit width"})
        ' This runs after the items are added; a stored index past the end, such as 2 with two
        ' screens, throws, while -1 selects nothing.
        cmbDisplay.SelectedIndex = My.Settings.cmbDisplaySelectedIndex
        cmbView.SelectedIndex = My.Settings.cmbView
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.cmbDisplaySelectedIndex = cmbDisplay.SelectedIndex
        My.Settings.cmbView = cmbView.SelectedIndex
        My.Settings.Save()
    End Sub
End Class
