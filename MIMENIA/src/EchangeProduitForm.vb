''' <summary>
''' Declares an empty public class that defines no fields, methods or behavior.
''' </summary>
Public Class EchangeProduitForm

End Class
