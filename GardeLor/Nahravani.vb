''' <summary>
''' Declares the public class Nahravani, whose body here adds no members.
''' </summary>
Public Class Nahravani

End Class
