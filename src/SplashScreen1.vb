Public NotInheritable Class SplashScreen1

    ''' <summary>
    ''' Fires after 9000 ms because the designer starts Timer1 enabled.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Form1.Show()
        Me.Hide()
    End Sub
End Class
