' Declares a public class with no members, state or behavior.
Imports Energy_Trac
Namespace Global.Energy_Trac
''' <summary>
''' Only the language's implicit parameterless constructor exists.
''' </summary>
Public Class LineFlushPumpVoid

End Class
End Namespace
