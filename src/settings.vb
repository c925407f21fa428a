''' <summary>
''' Shows the saved fullscreen flag, screen X and Y and field-of-view values on trackbars and writes
''' them back to My.Settings in the close button handler. Load copies the stored values into the
''' trackbars and their number labels, and each Scroll handler keeps its label in step. The
''' fullscreen trackbar works as a 0/1 switch: at 1 the X and Y controls are disabled.
''' </summary>
Public Class settings

    Private Sub settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.fullscreen = True Then
            fullscreenTrack.Value = 1
            xTrack.Enabled = False
            yTrack.Enabled = False
            yLbl.Enabled = False
            yNumLbl.Enabled = False
            xLbl.Enabled = False
            xNumLbl.Enabled = False
        Else
            fullscreenTrack.Value = 0
            xTrack.Enabled = True
            yTrack.Enabled = True
            yLbl.Enabled = True
            yNumLbl.Enabled = True
            xLbl.Enabled = True
            xNumLbl.Enabled = True
        End If
        ' Stored values must lie within each trackbar's Minimum and Maximum, or assigning Value
        ' throws.
        xTrack.Value = My.Settings.screenX
        yTrack.Value = My.Settings.screenY
        xNumLbl.Text = xTrack.Value
        yNumLbl.Text = yTrack.Value
        fovTrack.Value = My.Settings.fov
        fovNumLbl.Text = fovTrack.Value
        fullscreenNumLbl.Text = fullscreenTrack.Value
    End Sub

    Private Sub fovTrack_Scroll(sender As Object, e As EventArgs) Handles fovTrack.Scroll
        fovNumLbl.Text = fovTrack.Value
    End Sub

    Private Sub closeOptnBtn_Click(sender As Object, e As EventArgs) Handles closeOptnBtn.Click
        ' Any value other than 1 is saved as windowed.
        If fullscreenTrack.Value = 1 Then
            My.Settings.fullscreen = True
        Else
            My.Settings.fullscreen = False
        End If
        ' X and Y are saved even while fullscreen has them disabled, so the last size is kept.
        My.Settings.screenX = xTrack.Value
        My.Settings.screenY = yTrack.Value
        My.Settings.fov = fovTrack.Value
        My.Settings.Save()
        ' Hiding keeps the form instance, so Load does not run again when it is shown later.
        Me.Hide()
    End Sub

    Private Sub xTrack_Scroll(sender As Object, e As EventArgs) Handles xTrack.Scroll
        xNumLbl.Text = xTrack.Value
    End Sub

    Private Sub yTrack_Scroll(sender As Object, e As EventArgs) Handles yTrack.Scroll
        yNumLbl.Text = yTrack.Value
    End Sub

    Private Sub fullscreenTrack_Scroll(sender As Object, e As EventArgs) Handles fullscreenTrack.Scroll
        ' Uses the same enable rule as Load, so the two must be changed together.
        If fullscreenTrack.Value = 1 Then
            xTrack.Enabled = False
            yTrack.Enabled = False
            yLbl.Enabled = False
            yNumLbl.Enabled = False
            xLbl.Enabled = False
            xNumLbl.Enabled = False
        Else
            xTrack.Enabled = True
            yTrack.Enabled = True
            yLbl.Enabled = True
            yNumLbl.Enabled = True
            xLbl.Enabled = True
            xNumLbl.Enabled = True
        End If
        fullscreenNumLbl.Text = fullscreenTrack.Value
    End Sub
End Class
