''' <summary>
''' Declares a public class whose body defines no fields, properties or methods.
''' </summary>
Public Class Dialog2

End Class
