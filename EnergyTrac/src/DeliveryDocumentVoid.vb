''' <summary>
''' Empty public class declaring no members, so instances hold no data or behavior.
''' </summary>
Public Class DeliveryDocumentVoid

End Class
