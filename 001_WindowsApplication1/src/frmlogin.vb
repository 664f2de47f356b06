' Banking's login is the Hospital part's login form: sign-in runs its code, and on success it
' opens the Hospital part's frmmdi.
Public Class frmlogin
    Inherits Hospital_managment_syste.frmlogin

End Class
