''' <summary>
''' Declares the public class NewActiveReport12, which defines no members of its own here.
''' </summary>
Public Class NewActiveReport12

End Class
