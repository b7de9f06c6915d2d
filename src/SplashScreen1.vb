''' <summary>
''' Splash screen class whose body here declares no members.
''' </summary>
Public NotInheritable Class SplashScreen1
End Class
