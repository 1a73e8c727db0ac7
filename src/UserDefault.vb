' Declares the class cUserDefault in the UserDefault namespace; the class has no members.
Namespace UserDefault
    Public Class cUserDefault
    End Class
End Namespace
