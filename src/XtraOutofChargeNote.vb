''' <summary>
''' Declares this public class; this declaration itself adds no members or behavior.
''' </summary>
Public Class XtraOutofChargeNote

End Class
