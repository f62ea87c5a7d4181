' Loads, edits, saves and prints a customs consignment note for one entry. The caller sets the
' public fields, such as entry number, origin country, arrival date and declarant code, before the
' form loads. Load calls sp_data_consignment_note with "STARTUP" to fill the lookups and to choose
' ADDITION or MODIFY. That choice is kept in moperation and passed back to the same procedure on
' save. Data entry stays locked until the consignee ticker exists, which btninitials_Click stores
' through sp_cat_importers. Printing calls the procedure with "REPORT" and merges two report
' documents into one preview.
Imports DevExpress.XtraEditors.DXErrorProvider
Public Class FormConsignmentNote
    ''' <summary>
    ''' Keys every sp_data_consignment_note call and is appended to the generated reference and
    ''' voyage numbers.
    ''' </summary>
    Public mentry_no As Integer = 0
    Public mconsignee_initials As String = ""
    Public mcountry_origin As String = ""
    ''' <summary>
    ''' Only the year of this date is used, as part of the reference and voyage numbers.
    ''' </summary>
    Public marrival_date As Date = Today
    Public mcarrier_code As String = ""
    ''' <summary>
    ''' Used to look up the signature image that printing places in the signature slots.
    ''' </summary>
    Public mdeclarant_code As String = ""
    ''' <summary>
    ''' Filled from the importer table on load and sent as mcode when the ticker is updated.
    ''' </summary>
    Private mimporter_code As String = ""
    ''' <summary>
    ''' Filled from table 4 on load and inserted between the ticker and the year in generated voyage
    ''' numbers.
    ''' </summary>
    Private macronym As String = ""
    ''' <summary>
    ''' Holds "ADDITION" or "MODIFY". Load sets it, and a successful save switches it to "MODIFY" so
    ''' later saves update the same note.
    ''' </summary>
    Private moperation As String = ""

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub FormConsignmentNote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the operation, entry number and user name carry meaning here. The result tables are
        ' read by index: 0 package types, 1 existing note (may be empty), 2 manifest header, 3
        ' importer, 4 acronym, 5 package count, 6 countries, 7 destinations, 8 freight modes.
        ' Tables 2 to 5 are read at Rows(0) without a check, so each must return a row or Load
        ' throws.
        Dim mdataset As DataSet = sp_data_consignment_note("STARTUP", mentry_no, "", Today, "", "", "", "", "", "", "", _
                                                           "", "", "", "", "", "N", _
                                                           "N", "N", main.musername, "")
        Dim mconsignee As String = ""
        Dim mreference As String = ""
        Dim mvoyage_number As String = ""
        Dim mpackages As Integer = 0
        With lookuppackages
            .Properties.DataSource = mdataset.Tables(0)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = ""
        End With
        With lookupcountry
            .Properties.DataSource = mdataset.Tables(6)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = ""
        End With
        ' Nationality and carrier country share the same country table, so both offer the same
        ' codes.
        With lookupnationality
            .Properties.DataSource = mdataset.Tables(6)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = ""
        End With
        With lookupdestinations
            .Properties.DataSource = mdataset.Tables(7)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = ""
        End With
        ' Display and value are both freight_mode, so the saved value is the mode text itself.
        With lookupinstructions
            .Properties.DataSource = mdataset.Tables(8)
            .Properties.DisplayMember = "freight_mode"
            .Properties.ValueMember = "freight_mode"
            .Properties.NullText = ""
        End With

        textcustomsStation.EditValue = mdataset.Tables(2).Rows(0).Item("customs_station")
        ' The manifest reference lands in mconsignee, and init_screen later shows it in the
        ' rotation field.
        mconsignee = mdataset.Tables(2).Rows(0).Item("manifest_reference")
        ' Appending "" turns a DBNull column into an empty string instead of failing the String
        ' assignment.
        textconsignee.Text = mdataset.Tables(3).Rows(0).Item("name") & ""
        textinitials.Text = mdataset.Tables(3).Rows(0).Item("ticker") & ""
        mimporter_code = mdataset.Tables(3).Rows(0).Item("code") & ""
        macronym = mdataset.Tables(4).Rows(0).Item("acronym") & ""
        ' A ticker of "ABC" and entry 57 give "ABC", then the four-digit arrival year, then "57".
        mreference = textinitials.Text & Year(marrival_date) & mentry_no
        ' This package count comes from table 5 and is shown in both branches, in place of any
        ' value stored on the note.
        mpackages = mdataset.Tables(5).Rows(0).Item("packages")
        ' A row in table 1 means the note was saved before. The form then updates it and allows
        ' printing at once.
        If mdataset.Tables(1).Rows.Count > 0 Then
            moperation = "MODIFY"
            btnprintnote.Enabled = True
            With mdataset.Tables(1).Rows(0)
                ' Nullable text columns get & "" so init_screen receives strings. departure_date
                ' is converted to Date, so it must not be null.
                init_screen(.Item("ref_number"), _
                            .Item("voyage_number"), _
                            .Item("departure_date"), _
                            .Item("motor_carrier"), _
                            .Item("carrier_address"), _
                            .Item("driver_name"), _
                            .Item("plate_number"), _
                            mpackages, _
                            .Item("package_code"), _
                            .Item("conveyance_agent"), _
                            .Item("goods_description"), _
                            mconsignee, _
                            .Item("carrier_country"), _
                            .Item("vessel_nationality"), _
                            .Item("destination_code") & "", _
                            .Item("freight_mode") & "", .Item("carrier_agent") & "")

            End With
        Else
            moperation = "ADDITION"
            ' With origin "US", ticker "ABC", acronym "XY" and entry 57, the voyage number is
            ' "USABCXY", then the arrival year, then "57".
            mvoyage_number = mcountry_origin & textinitials.Text & macronym & Year(marrival_date) & mentry_no
            ' A new note starts with today as its departure date and with blank carrier, driver
            ' and lookup fields.
            init_screen(mreference, mvoyage_number, Today, "", "", "", "", mpackages, "", "", "", mconsignee, "", "", "", _
                        "", "")
        End If
        ' A blank ticker would produce references with no initials. Only the ticker panel stays
        ' active until btninitials_Click supplies one.
        If textinitials.Text.Trim.Length = 0 Then
            tickerpanel.Enabled = True
            datapanel.Enabled = False
            btnsave.Enabled = False
        Else
            tickerpanel.Enabled = False
            datapanel.Enabled = True
            btnsave.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Copies values into the controls and does nothing else. Callers must keep the positional
    ''' order, with reference first, voyage second and rotation twelfth. The Integer package count
    ''' is converted implicitly to the String parameter.
    ''' </summary>
    Private Sub init_screen(ByVal mreference As String, _
                          ByVal mvoyage_number As String, _
                          ByVal mdatedeparture As Date, ByVal mmotorcarrier As String, _
                          ByVal mcarrieraddress As String, ByVal mdrivername As String, _
                          ByVal mplatenumber As String, ByVal mpackages As String, _
                          ByVal mpackagetype As String, _
                          ByVal mconveyanceagent As String, ByVal mgoods_description As String, _
                           ByVal mrotation As String, ByVal mcarrier_country As String, ByVal mvessel_nationality As String, _
                           ByVal mdestination_code As String, ByVal mfreight_instructions As String, ByVal mcarrier_agent As String)
        textreference.Text = mreference
        datedeparture.EditValue = mdatedeparture
        textmotorcarrier.EditValue = mmotorcarrier
        textcarrieraddress.EditValue = mcarrieraddress
        textdrivername.EditValue = mdrivername
        textplatenumber.EditValue = mplatenumber
        textpackages.EditValue = mpackages
        lookuppackages.EditValue = mpackagetype
        textconveyanceagent.EditValue = mconveyanceagent
        memogoodsdescription.EditValue = mgoods_description
        textrotation.EditValue = mrotation
        textvoyagenumber.EditValue = mvoyage_number
        lookupcountry.EditValue = mcarrier_country
        lookupnationality.EditValue = mvessel_nationality
        lookupdestinations.EditValue = mdestination_code
        lookupinstructions.EditValue = mfreight_instructions
        textcarrieragent.Text = mcarrier_agent
    End Sub

    Private Sub btninitials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninitials.Click
        If textinitials.Text.Trim.Length = 0 Then
            MessageBox.Show("Please provide the Consignee Initials and retry.", "Missing Consignee Initials", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Uppercased before it is stored and before it is built into the reference and voyage
        ' numbers.
        textinitials.Text = textinitials.Text.ToUpper
        ' Parameter names pair by position with the values in mdata_row, so both arrays must keep
        ' the same length and order.
        Dim mfields As String() = {"moperation", "mcode", "mname", "mstreet", "mcity", _
                                       "mdistrict", "mpobox", "mphone", "mfax", "memail", _
                                        "mcontact", "minactive", "mcpc_dutyfree", "mcpc_dutypaid", "mtin_number", _
                                        "mdefault_account", "mcellular", "mwebsite", "mperformed_by", "mticker", "mcountry_code"}
        ' Only the operation, importer code, user name and ticker are filled; every other
        ' parameter is sent as an empty string.
        Dim mdata_row As String() = {"UPDATE_TICKER", mimporter_code, "", "", "", _
                                     "", "", "", "", "", _
                                    "", "", "", "", "", _
                                    "", "", "", main.musername, textinitials.EditValue, ""}
        Dim mdataset As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_cat_importers", mfields, mdata_row)
        ' Disabled after one update, so the ticker is written once per opening of the form.
        btninitials.Enabled = False
        ' Reference and voyage numbers are rebuilt only for a new note; a saved note keeps its
        ' stored numbers.
        If moperation = "ADDITION" Then
            textreference.Text = textinitials.Text & Year(marrival_date) & mentry_no
            textvoyagenumber.EditValue = mcountry_origin & textinitials.Text & macronym & Year(marrival_date) & mentry_no
        End If
        tickerpanel.Enabled = False
        datapanel.Enabled = True
        btnsave.Enabled = True
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim mvalidate As Boolean = DxValidationProvider1.Validate()
        If Not mvalidate Then
            MessageBox.Show("Please provide the missing information and retry.", "Unable to Save - errors encountered.", _
                              MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            ' Arguments follow the same positions as the STARTUP call. The three checkboxes become
            ' Y/N flags that later decide which signature slots are filled. The returned dataset
            ' is not read.
            Dim mdataset As DataSet = sp_data_consignment_note(moperation, mentry_no, textmotorcarrier.Text, datedeparture.EditValue, _
                                                               textcarrieraddress.Text, textdrivername.Text, textplatenumber.Text, _
                                                               lookuppackages.EditValue, textconveyanceagent.EditValue, memogoodsdescription.EditValue, _
                                                               textreference.Text, textvoyagenumber.Text, lookupcountry.EditValue, _
                                                               lookupnationality.EditValue, lookupdestinations.EditValue, lookupinstructions.EditValue, _
                                                               IIf(checkdriver.Checked, "Y", "N"), IIf(checkagent.Checked, "Y", "N"), IIf(checkcarrier.Checked, "Y", "N"), _
                                                               main.musername, textcarrieragent.Text)
            moperation = "MODIFY"
            btnprintnote.Enabled = True
        Catch ex As Exception
            ' On failure, Err.Description is mailed to support with the user and customer, and a
            ' generic message is shown. moperation is left unchanged, so a retry repeats the same
            ' operation.
            Dim mprocess_name As String = ""
            Dim mfunction As String = "Customs Consignment Note."
            mprocess_name = Err.Description & "Error occurred while Saving " & mfunction & "  Process attempted by :" & _
                                main.musername & "/" & main.gdb_customer & "."
            alreno_email(main.gsupport_email, "Ce Errors - " & main.gdb_name, mprocess_name, "")
            MessageBox.Show("Errors were encountered while Saving " & mfunction & "  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving " & mfunction, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub btnprintnote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprintnote.Click
        ' Empty report that only collects the pages of the two generated reports, in order.
        Dim mreport As New DevExpress.XtraReports.UI.XtraReport
        ' One declarant signature image serves all three signature slots.
        Dim mdeclarant_sign As Image = locate_employee_signature(mdeclarant_code)
        Dim mcoatofarms As Image = read_coat_of_arms()
        ' Only the operation, entry number and user name carry meaning. Table 0 is the note, table
        ' 1 the shipment details, table 2 the totals, and each is read at Rows(0).
        Dim dataset As DataSet = sp_data_consignment_note("REPORT", mentry_no, "", Today, "", "", "", "", "", "", "", "", "", "", "", _
                                                           "", "", "", "", main.musername, "")
        Dim myreport1 As New XtraConsignmentNote1
        Dim myreport2 As New XtraConsignmentNote2
        myreport1.XrCoatofArms.Image = mcoatofarms
        myreport2.XrCoatofArms.Image = mcoatofarms
        With dataset.Tables(0).Rows(0)
            myreport1.XrVoyage.Text = .Item("voyage_number")
            myreport1.XrReference.Text = .Item("ref_number")
            myreport1.XrDepartureDate.Text = .Item("departure_date")
            myreport1.xrmotorcarrier.Text = .Item("motor_carrier")
            myreport1.xrmotorcarrieraddress.Text = .Item("carrier_address")
            myreport1.xrdriver.Text = .Item("driver_name")
            myreport1.xrplatenumber.Text = .Item("plate_number")
            myreport1.xrpackagetype.Text = .Item("package_type")
            myreport1.xrcountry.Text = .Item("carrier_cty")
            myreport1.xrnationality.Text = .Item("vessel_cty")
            myreport1.xrdestination.Text = .Item("destination_code")
        End With

        With dataset.Tables(1).Rows(0)
            myreport1.XrRotation.Text = .Item("rotation_number")
            myreport1.XrCustomsStation.Text = .Item("customs_station")
            myreport1.Xrshipmenttype.Text = .Item("shipment_type")
            myreport1.xrexporter_name.Text = .Item("supplier_name")
            myreport1.xrexporter_street.Text = .Item("supplier_street")
            myreport1.xrexporter_city.Text = .Item("supplier_city")
            myreport1.xrexporter_country.Text = .Item("supplier_country")
            ' A null or blank TIN prints as "N/A".
            myreport1.xrtinnumber.Text = IIf((.Item("tin_number") & "") = "", "N/A", .Item("tin_number"))
            myreport1.xrconsigneeaddress.Text = .Item("importer_street") & ""
            myreport1.xrconsigneename.Text = .Item("importer_name")
            myreport1.xrloadingplace.Text = .Item("loading_port")
            myreport1.xrconsigneecountry.Text = .Item("importer_country")

        End With
        myreport1.xrtotalpackages.Text = dataset.Tables(2).Rows(0).Item("packages")
        myreport1.xrgrossweight.Text = dataset.Tables(2).Rows(0).Item("gross_weight")
        ' CreateDocument builds the pages; Pages would be empty if read before it.
        myreport1.CreateDocument()
        mreport.Pages.AddRange(myreport1.Pages)

        With dataset.Tables(0).Rows(0)
            myreport2.xrgoodsdescription.Text = .Item("goods_description")
            myreport2.xrfreight_mode.Text = .Item("freight_mode")
            myreport2.xrdrivername.Text = .Item("driver_name")
            ' The driver, conveyance and carrier dates print as the day of printing, not as a
            ' saved date.
            myreport2.xrdriverdate.Text = System.DateTime.Today
            myreport2.xrcarrieragent.Text = .Item("carrier_agent") & ""
            myreport2.xrconveyanceagent.Text = .Item("conveyance_agent") & ""
            myreport2.xrdateconveyance.Text = System.DateTime.Today
            myreport2.xrcarrierdate.Text = System.DateTime.Today
            ' The Y flags saved from the form's checkboxes choose which slots receive the
            ' signature; the others stay blank.
            If .Item("driver_signature") = "Y" Then myreport2.XrDriverSignature.Image = mdeclarant_sign
            If .Item("agent_signature") = "Y" Then myreport2.xragentsignature.Image = mdeclarant_sign
            If .Item("carrier_signature") = "Y" Then myreport2.xrcarriersignature.Image = mdeclarant_sign
        End With

        With dataset.Tables(1).Rows(0)
            myreport2.xrtotal_fob.Text = .Item("total_fob")
            myreport2.xrdefault_currency.Text = .Item("default_currency")
            myreport2.xrinsurance.Text = .Item("insurance")
            myreport2.xrins_xch_currency.Text = .Item("ins_xch_currency")
            myreport2.xrfreight.Text = .Item("freight")
            myreport2.xrfrt_xch_currency.Text = .Item("frt_xch_currency")
            myreport2.xrdelivery_terms.Text = .Item("delivery_term")
        End With
        myreport2.CreateDocument()
        mreport.Pages.AddRange(myreport2.Pages)
        ' The preview shows the first report's pages, followed by the second's.
        mreport.ShowPreviewDialog()

    End Sub
End Class
