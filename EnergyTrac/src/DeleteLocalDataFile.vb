''' <summary>
''' Empty public class with no members; its instances carry no state or behavior.
''' </summary>
Public Class DeleteLocalDataFile

End Class
