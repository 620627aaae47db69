' Shown while the data download runs.
Public Class SplashScreen1

End Class
