''' <summary>
''' Shows a splash screen whose progress bar advances one step per timer tick from load onward,
''' updating a status label at fixed values; when the value reaches 100 it opens the main form,
''' stops the timer and closes itself.
''' </summary>
Public Class Dortarel_SplashScreen

    Private Sub LoadingTimer_Tick(sender As Object, e As EventArgs) Handles LoadingTimer.Tick
        LoadingBar.Increment(1)
        If LoadingBar.Value = 25 Then
            Processing.Text = "Detecting OS..."
        ElseIf LoadingBar.Value = 50 Then
            Processing.Text = "Detecting RAM..."
        ElseIf LoadingBar.Value = 60 Then
            Processing.Text = "Detecting Monitor..."
        ElseIf LoadingBar.Value = 75 Then
            Processing.Text = "Processing..."
        ElseIf LoadingBar.Value = 100 Then
            Processing.Text = "Loading Complete"
            Dortarel_Main.Show()
            LoadingTimer.Stop()
            Me.Close()
        End If
    End Sub

    Private Sub Dortarel_SplashScreen_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadingTimer.Start()
    End Sub
End Class
