' Declares a class that adds no members, so all its behaviour comes from Energy_Trac._Base.
Imports RenroRia

Public Class ReceiveFromOffice
    Inherits Energy_Trac._Base

End Class
