''' <summary>
''' Declares an empty public class with no members, so its instances hold no state and do nothing.
''' </summary>
Public Class _Template

End Class
