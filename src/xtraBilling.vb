''' <summary>
''' Public class that declares no fields, methods or other members.
''' </summary>
Public Class xtraBilling


End Class
