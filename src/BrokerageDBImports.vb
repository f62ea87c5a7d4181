' Copies non-cancelled datafile records into entry headers. import_bodies first reads every
' datafile row that is not cancelled and whose entry number already exists in entries, and
' replaces nulls in its currency, licence, container, vessel and manifest fields with defaults. It
' then loads the entries rows with that same number. It merges each one with those datafile values
' and passes it to DataAccessLayer.maintain_entry_header as an "ADDITION". One message box closes
' the run.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors
Partial Public Class BrokerageDBImport
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Fields"


#End Region
    
    Private Sub import_bodies()
        Dim datafile As DataSet
        Dim rowno As Integer = 0
        Dim myCommand As MySqlCommand
        Dim strsql As String
        Dim multicode As Integer = 0
        Dim cur_code As String = ""
        Dim exch_rate As Decimal = 0
        Dim lic_a As String = ""
        Dim lic_b As String = ""
        Dim awb As String = ""
        Dim cont_no As String = ""
        Dim vessel As String = ""
        Dim vessel_code As String = ""
        Dim lic_no As String = ""
        Dim manifest_ref As String = ""
        Dim description As String = ""
        Dim doc As String = ""
        Dim origin As String = ""
        Dim port As String = ""
        Dim dest_code As String = ""
        Dim status As String = "CLOSED"
        Dim cust_status As String = "APPROVED"
        ' A null date is stored as 1/1/1900.
        Dim approval_date = #1/1/1900#
        Dim payment_date = #1/1/1900#
        Dim delivery_date = #1/1/1900#

        ' The IN subquery drops datafile rows that have no entry, including any with a null
        ' entry_no, since NULL IN (...) is never true.
        strsql = "select entry_no, cur_code, exch_rate, doc, originate, awb, cont_no, "
        strsql &= " vessel, lic_b, manifest_reference from datafile where entry_status <> 'CANCELLED' and entry_no in (select entry_no from entries) "
        Dim myconnectionnew As New MySqlConnection(utilities.get_connection_string)
        myconnectionnew.Open()
        datafile = utilities.select_records(strsql, myconnection)
        myconnectionnew.Close()
        Dim statements = ""
        For Each datafilerow As DataRow In datafile.Tables(0).Rows
            With datafilerow
                ' Null columns become "" or 0 before the string or Decimal assignment, which could
                ' not convert a DBNull.
                cur_code = IIf(IsDBNull(.Item("cur_code")), "", .Item("cur_code"))
                exch_rate = IIf(IsDBNull(.Item("exch_rate")), 0, .Item("exch_rate"))
                lic_a = IIf(IsDBNull(.Item("doc")), "", .Item("doc"))
                lic_b = IIf(IsDBNull(.Item("originate")), "", .Item("originate"))
                doc = IIf(IsDBNull(.Item("doc")), "", .Item("doc"))
                cont_no = IIf(IsDBNull(.Item("cont_no")), "", .Item("cont_no"))
                ' The vessel value goes to the header only as the code returned by
                ' get_vessel_code, not as the raw column.
                vessel_code = get_vessel_code(.Item("vessel"))
                lic_no = IIf(IsDBNull(.Item("lic_b")), "", .Item("lic_b"))
                manifest_ref = IIf(IsDBNull(.Item("manifest_reference")), "", .Item("manifest_reference"))
            End With
            ' CLng always gets a number here because the IN filter above excluded null entry
            ' numbers. The SQL therefore receives a plain integer literal.
            statements = "select * from entries where entry_no = " & CLng(datafilerow.Item("entry_no"))
            Dim nentry As DataTable = utilities.select_records(statements, myconnection).Tables(0)
            ' Every entries row with this number reuses the same datafile values, so duplicate
            ' entry rows each produce their own ADDITION call.
            For Each entryrow As DataRow In nentry.Rows
                With entryrow
                    rowno = .Item("entry_no")
                    multicode = convert_multiple(.Item("multicode"))
                    ' A missing cust_id marks the customer PENDING. The entry status is fixed at
                    ' CLOSED for every imported row.
                    cust_status = IIf(IsDBNull(.Item("cust_id")), "PENDING", "APPROVED")
                    status = "CLOSED"
                    ' Null dates fall back to the 1/1/1900 marker before they are converted to
                    ' strings, so each date argument gets a value.
                    approval_date = IIf(IsDBNull(.Item("approval_date")), #1/1/1900#, .Item("approval_date"))
                    payment_date = IIf(IsDBNull(.Item("payment_date")), #1/1/1900#, .Item("payment_date"))
                    delivery_date = IIf(IsDBNull(.Item("delivery_date")), #1/1/1900#, .Item("delivery_date"))

                    ' The argument order must match maintain_entry_header's parameters. nopage and
                    ' noitem default to 0 but nopkg defaults to "". The two Date.Today strings
                    ' fill separate date parameters.
                    DataAccessLayer.maintain_entry_header("ADDITION", IIf(IsDBNull(.Item("sup_code")), "", .Item("sup_code")), IIf(IsDBNull(.Item("supplier")), "", .Item("supplier")), IIf(IsDBNull(.Item("sup_add")), "", .Item("sup_add")), IIf(IsDBNull(.Item("sup_city")), "", .Item("sup_city")), IIf(IsDBNull(.Item("consign")), "", .Item("consign")), IIf(IsDBNull(.Item("con_add")), "", .Item("con_add")), IIf(IsDBNull(.Item("con_city")), "", .Item("con_city")), IIf(IsDBNull(.Item("payment")), "", .Item("payment")), "Without Marks", "", rowno, IIf(IsDBNull(.Item("regime")), "", .Item("regime")), IIf(IsDBNull(.Item("nopage")), 0, .Item("nopage")), IIf(IsDBNull(.Item("noitem")), 0, .Item("noitem")), IIf(IsDBNull(.Item("top_message")), "", .Item("top_message")), IIf(IsDBNull(.Item("additional")), "", .Item("additional")), multicode, IIf(IsDBNull(.Item("nopkg")), "", .Item("nopkg")), IIf(IsDBNull(.Item("office_code")), "", .Item("office_code")), cur_code, exch_rate, lic_a, doc, lic_b, cont_no, vessel_code, lic_no, manifest_ref, utilities.convert_date_to_string(Date.Today), utilities.convert_date_to_string(Date.Today), IIf(IsDBNull(.Item("cust_id")), "", .Item("cust_id")), utilities.convert_date_to_string(approval_date), utilities.convert_date_to_string(payment_date), utilities.convert_date_to_string(delivery_date), cust_status, status)
                End With
            Next
        Next
        ' Shown only once, after all datafile rows and their entries have been processed.
        MessageBox.Show(" records have been imported into the entry bodies.", "Imported entries table", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

   
End Class
