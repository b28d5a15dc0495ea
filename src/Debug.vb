''' <summary>
''' Declares an empty public class that has no fields, methods or events.
''' </summary>
Public Class Debug

End Class
