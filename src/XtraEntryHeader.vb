''' <summary>Audit trail of an entry's header: one line per recorded change (sp_data_entryheader AUDIT_HEADER, Tables(0)).</summary>
Public Class XtraEntryHeader

End Class
