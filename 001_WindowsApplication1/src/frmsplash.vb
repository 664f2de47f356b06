' The splash shown inside the MDI window; Timer1 of the main form opens the login.
Public Class frmsplash

End Class
