Public Class frmCustomers
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, until set.
    ''' </summary>
    Public mcalling_mode As String = ""

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
