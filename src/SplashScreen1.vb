Public NotInheritable Class SplashScreen1

    ''' <summary>
    ''' Fires after 9000 ms because the designer starts Timer1 enabled. It is stopped here so that
    ''' Form1 is shown once, and closing Form1 closes this hidden splash, the main form, which ends
    ''' the program.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        AddHandler Form1.FormClosed, AddressOf Me.Close
        Form1.Show()
        Me.Hide()
    End Sub
End Class
