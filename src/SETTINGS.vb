Public Class SETTINGS

    Private Sub SETTINGS_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' resize_mode is kept by hand, not bound: under Mono a ComboBox's binding never hears of a
        ' new selection.
        ComboBox1.SelectedItem = My.Settings.resize_mode

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        My.Settings.resize_mode = CType(ComboBox1.SelectedItem, Drawing2D.InterpolationMode)

    End Sub

    Private Sub SETTINGS_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' The program ends with End, which skips the save on exit.
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Looks for a ClickOnce update and downloads it; it is installed at the next start. With
    ''' silent, as from closing, it shows no message.
    ''' </summary>
    Public Sub launch_updater(ByVal silent As Boolean)
        Dim updated As Boolean = False

        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed = True Then
            Dim deployment = System.Deployment.Application.ApplicationDeployment.CurrentDeployment
            If deployment.CheckForUpdate() = True Then updated = deployment.Update()
        End If

        If silent = False Then
            MsgBox(If(updated, "An update was downloaded; it is installed at the next start.", "No update was found."))
        End If
    End Sub

End Class
