Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The window comes back as it was closed, once a size has been stored.
        If Not My.Settings.Groesse.IsEmpty Then
            Me.Size = My.Settings.Groesse
            Me.Location = My.Settings.Posi
            If My.Settings.wasMaxi Then Me.WindowState = FormWindowState.Maximized
        End If

        StopSplash = True
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.wasMaxi = (Me.WindowState = FormWindowState.Maximized)
        ' Size and place are kept only from the normal state, so a maximized window comes back to them.
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.Groesse = Me.Size
            My.Settings.Posi = Me.Location
        End If
    End Sub

End Class
