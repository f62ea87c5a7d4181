''' <summary>
''' Defines a public class that declares no members, state or behavior.
''' </summary>
Public Class XtraCertificate


End Class
