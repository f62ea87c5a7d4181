''' <summary>Application to the customs for the release of a container, filled from the entry screen; a transit application also states the duties guaranteed.</summary>
Public Class XtraContainerApplication

End Class
