''' <summary>
''' Declares the public class with no members, base type or constructor here.
''' </summary>
Public Class XtraAdditionalSummary

End Class
