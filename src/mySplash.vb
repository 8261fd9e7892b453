''' <summary>
''' Defines a non-inheritable splash class whose Load event handler has an empty body.
''' </summary>
Public NotInheritable Class mySplash

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
