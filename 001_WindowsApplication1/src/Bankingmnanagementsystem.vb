' The load handler disables the whole menu strip and shows the splash form as an MDI child, while
' timer ticks count toward showing the login form.
Public Class Bankingmnanagementsystem

    Dim ticks As Integer = 0

    Private Sub Bankingmnanagementsystem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MainMenuStrip.Enabled = False
        My.Forms.frmsplash.MdiParent = Me

        My.Forms.frmsplash.Show()

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ticks = ticks + 1
        ' Resetting the count to zero restarts it, so the login form is shown again on every fifth
        ' tick.
        If ticks = 5 Then
            My.Forms.frmlogin.Show()
            ticks = 0
        End If
    End Sub
End Class
