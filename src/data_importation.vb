Imports System.IO
Imports MySql.Data.MySqlClient
Imports DevExpress.Utils

Module data_importation
    Private moperation As String = ""

    ''' <summary>
    ''' Reads a fixed-width text file line by line and cuts each line into fields by 1-based Mid
    ''' positions. Each accepted line goes to write_vallario_record as "ADDITION". One final
    ''' "UPDATE_INVNUM" call follows the loop.
    ''' </summary>
    Public Sub import_vallario_data(ByVal selected_filename As String, ByVal current_user As String, ByVal mdefault_supplier As String, ByVal magreement_type As String, ByVal mentry_number As Integer, ByVal mcurrency_code As String, ByVal mexchrate As Decimal, ByVal mcurrent_row_count As Integer)
        Dim wait As New WaitDialogForm(main.gprograme_name)
        wait.SetCaption("Reading Electronic Invoice . . .")

        ' my_count continues from the caller's row count and rises for every line read, including
        ' skipped ones, and is passed on as the row number.
        Dim my_count As Integer = mcurrent_row_count
        Dim mrowcount As Integer = 0
        Dim mcomplete As String = ""
        Dim mcode As String = ""
        Dim mcomponent As String = ""
        Dim mprepared_by As String = ""
        Dim mpayment_type As String = ""
        Dim mbonus_qty As Decimal = 0
        Dim mtotal_kg As Decimal = 0
        Dim mtotal_bottles As Decimal = 0
        Dim mdiscount_amt As Integer = 0
        Dim mapply_discounts As Integer = 0
        Dim mdescription As String = ""
        Dim mitem As String = ""
        Dim mvoid_invoice As String = ""
        Dim mline As String = ""
        Dim mrow_number As Integer = 0
        Dim mtransaction_date As String = ""
        Dim mtransaction_time As String = ""
        Dim minvoice_no As String = ""
        Dim mdocument_ref As String = ""
        Dim marea_code As String = ""
        Dim mgrn_date As String = ""
        Dim mgrn_number_type As String = ""
        Dim mgrn_additional As String = ""
        Dim mmarket_code As String = ""
        Dim mstore_type As String = ""
        Dim mstock_code As String = ""
        Dim mbatch_number As String = ""
        Dim moriginal_grn_date As String = ""
        Dim moriginal_grn_no As String = ""
        Dim mgrn_number As Integer = 0
        Dim mreturned_expired_quantities As Integer = 0
        Dim moriginal_stock_no As String = ""
        Dim moriginal_docket_no As String = ""
        Dim moriginal_grn_type As Integer = 0
        Dim mline_count As Integer = 0
        Dim mnetkg_qty As Decimal = 0
        Dim mnetkg_rate As Decimal = 0
        Dim mgrosskg_qty As Decimal = 0
        Dim mgrosskg_rate As Decimal = 0
        Dim mgross_qty As Decimal = 0
        Dim mgross_weight As Decimal = 0
        Dim mbottle_qty As Decimal = 0
        Dim mbottle_rate As Decimal = 0
        Dim mrecord_type As String = ""
        Dim mproduct_type As String = ""
        Dim mnarrative As String = ""
        Dim msales_afp As String = ""
        ' Taken once before reading, so every record from this file carries the same number.
        Dim mnext_invoice_no As Integer = CInt(issue_batch_number())
        ' "Y" only for the first ADDITION written, then set to "N".
        Dim mfirst_time As String = "Y" ' this indicates the first invoice to be for a supplier
        Dim mtrader_code As String = ""
        Dim mtotal_pallets As Decimal = 0
        Dim mtotal_value As Decimal = 0
        Dim mcurrent_rate As Decimal

        Dim myindex As Integer

        Dim mfile As FileStream
        Dim mtext As StreamReader

        mfile = New FileStream(selected_filename, FileMode.Open, FileAccess.Read, FileShare.Read)
        mtext = New StreamReader(mfile)
        Try
        ' Peek returns -1 at end of stream, so the loop stops once every line is consumed.
        Do While mtext.Peek() > -1
            ' mrowcount reaches 201 after 201 lines, so the 202nd iteration resets it and pauses
            ' about 20 seconds in one-second sleeps, pumping DoEvents so the window keeps
            ' responding; that line is still processed afterwards.
            If mrowcount > 200 Then
                mrowcount = 0
                For myindex = 1 To 20
                    Threading.Thread.Sleep(1000)
                    System.Windows.Forms.Application.DoEvents()
                Next
                wait.SetCaption("Reading Electronic Invoice . . ." + my_count.ToString)
            Else
                mrowcount = mrowcount + 1
            End If
            my_count = my_count + 1
            mcomplete = "Y"
            mcode = "Y"
            mcomponent = "Y"
            mprepared_by = "Y"
            mvoid_invoice = "Y"
            mrow_number = mrow_number + 1
            mline = mtext.ReadLine
            ' Mid returns a shorter or empty string past the end of a short line, so missing
            ' columns become blanks and Val turns them into 0 rather than raising errors.
            mtransaction_date = Mid(mline, 1, 4)
            mtransaction_time = Mid(mline, 5, 5)
            minvoice_no = Mid(mline, 18, 10)
            mdocument_ref = Mid(mline, 10, 8)
            marea_code = Mid(mline, 28, 8)
            mgrn_date = Trim(Mid(mline, 36, 4))
            mgrn_number_type = Mid(mline, 40, 3)
            mgrn_additional = Mid(mline, 43, 2)
            mmarket_code = Mid(mline, 45, 1) ' flag for local and inter province invoices
            mstore_type = Mid(mline, 46, 2)
            mstock_code = Mid(mline, 48, 24)
            mbatch_number = Mid(mline, 72, 15)
            moriginal_grn_date = Trim(Mid(mline, 87, 5))
            moriginal_grn_no = Mid(mline, 92, 5)
            ' mgrn_number stays 0 when the column is blank or its leading numeric value is not
            ' positive.
            If Len(Trim(Mid(mline, 92, 5))) > 0 Then
                If Val(Mid(mline, 92, 5)) > 0 Then
                    mgrn_number = CInt(Val(Mid(mline, 92, 5)))
                Else
                    mgrn_number = 0
                End If
            Else
                mgrn_number = 0
            End If
            mreturned_expired_quantities = CInt(Val(Mid(mline, 97, 5)))
            moriginal_stock_no = Mid(mline, 102, 7)
            ' Mid yields "" only when the line ends before column 102; a column of spaces is kept
            ' as seven spaces.
            If Len(moriginal_stock_no) = 0 Then
                moriginal_stock_no = "UN"
            End If
            moriginal_docket_no = Mid(mline, 109, 6)
            ' Amounts are split into a whole part and two hundredths digits: "00012" at 122 with
            ' "50" at 127 gives 12.50.
            mcurrent_rate = CDec(Val(Mid(mline, 122, 5)) + (Val(Mid(mline, 127, 2)) / 100))
            moriginal_grn_type = CInt(Val(Mid(mline, 129, 5)))
            mline_count = CInt(Val(Mid(mline, 134, 5)))
            ' Net kg quantity and rate have no hundredths part and are passed on as whole numbers.
            mnetkg_qty = CDec(Val(Mid(mline, 139, 5))) ' NET KG quantity
            mnetkg_rate = CDec(Val(Mid(mline, 144, 2)))
            mgrosskg_qty = CDec(Val(Mid(mline, 146, 5)) + (Val(Mid(mline, 151, 2)) / 100))
            mgrosskg_rate = CDec(Val(Mid(mline, 153, 5)) + (Val(Mid(mline, 158, 2)) / 100))
            mgross_qty = CDec(Val(Mid(mline, 160, 5)) + (Val(Mid(mline, 165, 2)) / 100))
            mgross_weight = CDec(Val(Mid(mline, 167, 5)) + (Val(Mid(mline, 172, 2)) / 100))
            mbottle_qty = CDec(Val(Mid(mline, 174, 5)) + (Val(Mid(mline, 179, 2)) / 100))
            mbottle_rate = CDec(Val(Mid(mline, 181, 3)) + (Val(Mid(mline, 184, 2)) / 100))
            mrecord_type = Mid(mline, 186, 1)
            ' Appends "0" to the two characters at column 197.
            msales_afp = Mid(mline, 197, 2) + "0"
            mproduct_type = " "
            ' Lines with a trimmed document reference longer than 5 characters are typed "B"; all
            ' others get a single space.
            If Len(Trim(mdocument_ref)) > 5 Then
                mproduct_type = "B"
            End If

            ' The narrative sits at column 273 when main.glinelength is 362 and at column 188
            ' otherwise.
            If main.glinelength = 362 Then
                mnarrative = Mid(mline, 273, 12)
            Else
                mnarrative = Mid(mline, 188, 12)
            End If

            ' Lines carrying this stock code are not written but still advance my_count.
            If Trim(mstock_code) <> "INVALID STOCK NUMBER" Then
                write_vallario_record("ADDITION", mtransaction_date, mtransaction_time, mdocument_ref, minvoice_no, marea_code, mgrn_date, mgrn_number_type, mgrn_additional, mmarket_code, mstore_type, mstock_code, mbatch_number, moriginal_grn_date, CDec(mgrn_number), CDec(mreturned_expired_quantities), moriginal_stock_no, moriginal_docket_no, mcurrent_rate, moriginal_grn_type, mline_count, CInt(mnetkg_qty), CInt(mnetkg_rate), mgrosskg_qty, mgrosskg_rate, mgross_qty, mgross_weight, mbottle_qty, mbottle_rate, mrecord_type, mproduct_type, mnarrative, my_count, mfirst_time, current_user, "N", "Y", msales_afp, mnext_invoice_no, "", "", 0, mentry_number, "", "", "", 0D, "", "", 0D)
                mfirst_time = "N"
            End If
        Loop
        Finally
            ' Runs even if a write throws, so the file handle is always released.
            mtext.Close()
            mfile.Close()
        End Try

        ' Uses the values left from the last line read, even if that line was skipped, or the
        ' initial defaults when the file was empty; first-time is "N" and the two flags are
        ' "Y","N" instead of "N","Y".
        write_vallario_record("UPDATE_INVNUM", mtransaction_date, mtransaction_time, mdocument_ref, minvoice_no, marea_code, mgrn_date, mgrn_number_type, mgrn_additional, mmarket_code, mstore_type, mstock_code, mbatch_number, moriginal_grn_date, CDec(mgrn_number), CDec(mreturned_expired_quantities), moriginal_stock_no, moriginal_docket_no, mcurrent_rate, moriginal_grn_type, mline_count, CInt(mnetkg_qty), CInt(mnetkg_rate), mgrosskg_qty, mgrosskg_rate, mgross_qty, mgross_weight, mbottle_qty, mbottle_rate, mrecord_type, mproduct_type, mnarrative, my_count, "N", current_user, "Y", "N", msales_afp, mnext_invoice_no, "", "", 0, mentry_number, "", "", "", 0D, "", "", 0D)

        ' The wait dialog stays up until the final update has finished.
        wait.Close() : wait.Close()
    End Sub
End Module
