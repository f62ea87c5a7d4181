Partial Public Class Control_files
End Class
