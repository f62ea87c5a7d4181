Option Strict Off
Option Explicit On

Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_data_entryheaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_data_entryheaderRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnentry_no = New Global.System.Data.DataColumn("entry_no", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no)
            Me.columntransaction_type = New Global.System.Data.DataColumn("transaction_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransaction_type)
            Me.columncountry_origin = New Global.System.Data.DataColumn("country_origin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_origin)
            Me.columnimporter_code = New Global.System.Data.DataColumn("importer_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporter_code)
            Me.columnsupplier_code = New Global.System.Data.DataColumn("supplier_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupplier_code)
            Me.columndefault_currency = New Global.System.Data.DataColumn("default_currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndefault_currency)
            Me.columndeclaration_type = New Global.System.Data.DataColumn("declaration_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeclaration_type)
            Me.columnlast_port = New Global.System.Data.DataColumn("last_port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlast_port)
            Me.columndelivery_term = New Global.System.Data.DataColumn("delivery_term", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelivery_term)
            Me.columnbank_branch = New Global.System.Data.DataColumn("bank_branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank_branch)
            Me.columnpayment_term = New Global.System.Data.DataColumn("payment_term", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayment_term)
            Me.columngoods_location = New Global.System.Data.DataColumn("goods_location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngoods_location)
            Me.columncustoms_office = New Global.System.Data.DataColumn("customs_office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustoms_office)
            Me.columndeclarant_code = New Global.System.Data.DataColumn("declarant_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeclarant_code)
            Me.columnLoading_port = New Global.System.Data.DataColumn("Loading_port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoading_port)
            Me.columnDischarge_place = New Global.System.Data.DataColumn("Discharge_place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDischarge_place)
            Me.columnManifest_reference = New Global.System.Data.DataColumn("Manifest_reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManifest_reference)
            Me.columninvoice_number = New Global.System.Data.DataColumn("invoice_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_number)
            Me.columnreference_number = New Global.System.Data.DataColumn("reference_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreference_number)
            Me.columnarrival_date = New Global.System.Data.DataColumn("arrival_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarrival_date)
            Me.columninvoice_date = New Global.System.Data.DataColumn("invoice_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_date)
            Me.columndocument_date = New Global.System.Data.DataColumn("document_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocument_date)
            Me.columninventory_mode = New Global.System.Data.DataColumn("inventory_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninventory_mode)
            Me.columncreated_by = New Global.System.Data.DataColumn("created_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_by)
            Me.columndate_created = New Global.System.Data.DataColumn("date_created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_created)
            Me.columnused_by = New Global.System.Data.DataColumn("used_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnused_by)
            Me.columnline_count = New Global.System.Data.DataColumn("line_count", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_count)
            Me.columnentry_status = New Global.System.Data.DataColumn("entry_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_status)
            Me.columnvessel_code = New Global.System.Data.DataColumn("vessel_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvessel_code)
            Me.columninsurance = New Global.System.Data.DataColumn("insurance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsurance)
            Me.columnfreight = New Global.System.Data.DataColumn("freight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight)
            Me.columndrayage = New Global.System.Data.DataColumn("drayage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrayage)
            Me.columnother_charges = New Global.System.Data.DataColumn("other_charges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_charges)
            Me.columnlanding_charge = New Global.System.Data.DataColumn("landing_charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlanding_charge)
            Me.columnfob_xch_rate = New Global.System.Data.DataColumn("fob_xch_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfob_xch_rate)
            Me.columnins_xch_rate = New Global.System.Data.DataColumn("ins_xch_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_xch_rate)
            Me.columnfrt_xch_rate = New Global.System.Data.DataColumn("frt_xch_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrt_xch_rate)
            Me.columndra_xch_rate = New Global.System.Data.DataColumn("dra_xch_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndra_xch_rate)
            Me.columnoth_xch_rate = New Global.System.Data.DataColumn("oth_xch_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoth_xch_rate)
            Me.columnlan_xch_rate = New Global.System.Data.DataColumn("lan_xch_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlan_xch_rate)
            Me.columnins_xch_currency = New Global.System.Data.DataColumn("ins_xch_currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_xch_currency)
            Me.columnfrt_xch_currency = New Global.System.Data.DataColumn("frt_xch_currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrt_xch_currency)
            Me.columndra_xch_currency = New Global.System.Data.DataColumn("dra_xch_currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndra_xch_currency)
            Me.columnoth_xch_currency = New Global.System.Data.DataColumn("oth_xch_currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoth_xch_currency)
            Me.columnlan_xch_currency = New Global.System.Data.DataColumn("lan_xch_currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlan_xch_currency)
            Me.columngrouping_mode = New Global.System.Data.DataColumn("grouping_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrouping_mode)
            Me.columnentry_ratio = New Global.System.Data.DataColumn("entry_ratio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_ratio)
            Me.columnbz_ratio = New Global.System.Data.DataColumn("bz_ratio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbz_ratio)
            Me.columnlanding_gst = New Global.System.Data.DataColumn("landing_gst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlanding_gst)
            Me.columnagreement_code = New Global.System.Data.DataColumn("agreement_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagreement_code)
            Me.columntotal_fob = New Global.System.Data.DataColumn("total_fob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_fob)
            Me.columndocument_type_code = New Global.System.Data.DataColumn("document_type_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocument_type_code)
            Me.columndocument_number = New Global.System.Data.DataColumn("document_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocument_number)
            Me.columncontainer_number = New Global.System.Data.DataColumn("container_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontainer_number)
            Me.columndue_date = New Global.System.Data.DataColumn("due_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndue_date)
            Me.columnConsignee_name = New Global.System.Data.DataColumn("Consignee_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignee_name)
            Me.columnConsignee_street = New Global.System.Data.DataColumn("Consignee_street", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignee_street)
            Me.columnConsignee_City = New Global.System.Data.DataColumn("Consignee_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignee_City)
            Me.columnsequence_number = New Global.System.Data.DataColumn("sequence_number", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsequence_number)
            Me.columndate_of_exit = New Global.System.Data.DataColumn("date_of_exit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_of_exit)
            Me.columntime_of_exit = New Global.System.Data.DataColumn("time_of_exit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime_of_exit)
            Me.columnActual_office_of_exit_code = New Global.System.Data.DataColumn("Actual_office_of_exit_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActual_office_of_exit_code)
            Me.columnActual_office_of_exit_name = New Global.System.Data.DataColumn("Actual_office_of_exit_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActual_office_of_exit_name)
            Me.columnexit_reference = New Global.System.Data.DataColumn("exit_reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexit_reference)
            Me.columncomments = New Global.System.Data.DataColumn("comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomments)
            Me.columnsad_flow = New Global.System.Data.DataColumn("sad_flow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsad_flow)
            Me.columnnoitem = New Global.System.Data.DataColumn("noitem", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoitem)
            Me.columnnopkg = New Global.System.Data.DataColumn("nopkg", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnopkg)
            Me.columndeclaration_place = New Global.System.Data.DataColumn("declaration_place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeclaration_place)
            Me.columndeclaration_date = New Global.System.Data.DataColumn("declaration_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeclaration_date)
            Me.columncargo_description = New Global.System.Data.DataColumn("cargo_description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncargo_description)
            Me.columnNumber_of_the_form = New Global.System.Data.DataColumn("Number_of_the_form", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_of_the_form)
            Me.columnTotal_number_of_forms = New Global.System.Data.DataColumn("Total_number_of_forms", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_number_of_forms)
            Me.columnNumber_of_loading_lists = New Global.System.Data.DataColumn("Number_of_loading_lists", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_of_loading_lists)
            Me.columnrepresentative = New Global.System.Data.DataColumn("representative", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepresentative)
            Me.columndestination = New Global.System.Data.DataColumn("destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndestination)
            Me.columnfinancial_id = New Global.System.Data.DataColumn("financial_id", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfinancial_id)
            Me.columnrowid = New Global.System.Data.DataColumn("rowid", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrowid)
            Me.columnoperation = New Global.System.Data.DataColumn("operation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoperation)
            Me.columnperformed_by = New Global.System.Data.DataColumn("performed_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperformed_by)
            Me.columndate_performed = New Global.System.Data.DataColumn("date_performed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_performed)
            Me.columnloss_rate = New Global.System.Data.DataColumn("loss_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloss_rate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnrowid}, true))
            Me.columnentry_no.AllowDBNull = false
            Me.columntransaction_type.AllowDBNull = false
            Me.columntransaction_type.MaxLength = 15
            Me.columncountry_origin.AllowDBNull = false
            Me.columncountry_origin.MaxLength = 10
            Me.columnimporter_code.AllowDBNull = false
            Me.columnimporter_code.MaxLength = 10
            Me.columnsupplier_code.AllowDBNull = false
            Me.columnsupplier_code.MaxLength = 10
            Me.columndefault_currency.AllowDBNull = false
            Me.columndefault_currency.MaxLength = 10
            Me.columndeclaration_type.AllowDBNull = false
            Me.columndeclaration_type.MaxLength = 10
            Me.columnlast_port.AllowDBNull = false
            Me.columnlast_port.MaxLength = 10
            Me.columndelivery_term.AllowDBNull = false
            Me.columndelivery_term.MaxLength = 10
            Me.columnbank_branch.AllowDBNull = false
            Me.columnbank_branch.MaxLength = 15
            Me.columnpayment_term.AllowDBNull = false
            Me.columnpayment_term.MaxLength = 10
            Me.columngoods_location.AllowDBNull = false
            Me.columngoods_location.MaxLength = 10
            Me.columncustoms_office.AllowDBNull = false
            Me.columncustoms_office.MaxLength = 10
            Me.columndeclarant_code.AllowDBNull = false
            Me.columndeclarant_code.MaxLength = 10
            Me.columnLoading_port.AllowDBNull = false
            Me.columnLoading_port.MaxLength = 10
            Me.columnDischarge_place.AllowDBNull = false
            Me.columnDischarge_place.MaxLength = 45
            Me.columnManifest_reference.AllowDBNull = false
            Me.columnManifest_reference.MaxLength = 20
            Me.columninvoice_number.AllowDBNull = false
            Me.columninvoice_number.MaxLength = 25
            Me.columnreference_number.AllowDBNull = false
            Me.columnreference_number.MaxLength = 25
            Me.columnarrival_date.AllowDBNull = false
            Me.columninventory_mode.AllowDBNull = false
            Me.columninventory_mode.MaxLength = 1
            Me.columncreated_by.AllowDBNull = false
            Me.columncreated_by.MaxLength = 15
            Me.columndate_created.AllowDBNull = false
            Me.columnused_by.AllowDBNull = false
            Me.columnused_by.MaxLength = 15
            Me.columnline_count.AllowDBNull = false
            Me.columnentry_status.AllowDBNull = false
            Me.columnentry_status.MaxLength = 15
            Me.columnvessel_code.AllowDBNull = false
            Me.columnvessel_code.MaxLength = 10
            Me.columninsurance.AllowDBNull = false
            Me.columnfreight.AllowDBNull = false
            Me.columndrayage.AllowDBNull = false
            Me.columnother_charges.AllowDBNull = false
            Me.columnlanding_charge.AllowDBNull = false
            Me.columnfob_xch_rate.AllowDBNull = false
            Me.columnins_xch_rate.AllowDBNull = false
            Me.columnfrt_xch_rate.AllowDBNull = false
            Me.columndra_xch_rate.AllowDBNull = false
            Me.columnoth_xch_rate.AllowDBNull = false
            Me.columnlan_xch_rate.AllowDBNull = false
            Me.columnins_xch_currency.AllowDBNull = false
            Me.columnins_xch_currency.MaxLength = 10
            Me.columnfrt_xch_currency.AllowDBNull = false
            Me.columnfrt_xch_currency.MaxLength = 10
            Me.columndra_xch_currency.AllowDBNull = false
            Me.columndra_xch_currency.MaxLength = 10
            Me.columnoth_xch_currency.AllowDBNull = false
            Me.columnoth_xch_currency.MaxLength = 10
            Me.columnlan_xch_currency.AllowDBNull = false
            Me.columnlan_xch_currency.MaxLength = 10
            Me.columngrouping_mode.AllowDBNull = false
            Me.columngrouping_mode.MaxLength = 100
            Me.columnentry_ratio.AllowDBNull = false
            Me.columnbz_ratio.AllowDBNull = false
            Me.columnlanding_gst.AllowDBNull = false
            Me.columnagreement_code.AllowDBNull = false
            Me.columnagreement_code.MaxLength = 25
            Me.columntotal_fob.AllowDBNull = false
            Me.columndocument_type_code.AllowDBNull = false
            Me.columndocument_type_code.MaxLength = 10
            Me.columndocument_number.AllowDBNull = false
            Me.columndocument_number.MaxLength = 25
            Me.columncontainer_number.AllowDBNull = false
            Me.columncontainer_number.MaxLength = 45
            Me.columndue_date.AllowDBNull = false
            Me.columnConsignee_name.AllowDBNull = false
            Me.columnConsignee_name.MaxLength = 75
            Me.columnConsignee_street.AllowDBNull = false
            Me.columnConsignee_street.MaxLength = 45
            Me.columnConsignee_City.AllowDBNull = false
            Me.columnConsignee_City.MaxLength = 45
            Me.columnsequence_number.AllowDBNull = false
            Me.columndate_of_exit.AllowDBNull = false
            Me.columntime_of_exit.MaxLength = 20
            Me.columnActual_office_of_exit_code.MaxLength = 10
            Me.columnActual_office_of_exit_name.MaxLength = 45
            Me.columnexit_reference.MaxLength = 25
            Me.columncomments.MaxLength = 45
            Me.columnsad_flow.MaxLength = 10
            Me.columnnoitem.AllowDBNull = false
            Me.columnnopkg.AllowDBNull = false
            Me.columndeclaration_place.MaxLength = 45
            Me.columncargo_description.MaxLength = 100
            Me.columnNumber_of_the_form.AllowDBNull = false
            Me.columnTotal_number_of_forms.AllowDBNull = false
            Me.columnNumber_of_loading_lists.AllowDBNull = false
            Me.columnrepresentative.MaxLength = 75
            Me.columndestination.AllowDBNull = false
            Me.columndestination.MaxLength = 2
            Me.columnfinancial_id.AllowDBNull = false
            Me.columnrowid.AllowDBNull = false
            Me.columnrowid.Unique = true
            Me.columnoperation.AllowDBNull = false
            Me.columnoperation.MaxLength = 25
            Me.columnperformed_by.AllowDBNull = false
            Me.columnperformed_by.MaxLength = 15
            Me.columndate_performed.AllowDBNull = false
            Me.columnloss_rate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_data_entryheaderRow() As view_data_entryheaderRow
            Return CType(Me.NewRow,view_data_entryheaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_data_entryheaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_data_entryheaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.view_data_entryheaderRowChangedEvent) Is Nothing) Then
                RaiseEvent view_data_entryheaderRowChanged(Me, New view_data_entryheaderRowChangeEvent(CType(e.Row,view_data_entryheaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.view_data_entryheaderRowChangingEvent) Is Nothing) Then
                RaiseEvent view_data_entryheaderRowChanging(Me, New view_data_entryheaderRowChangeEvent(CType(e.Row,view_data_entryheaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.view_data_entryheaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent view_data_entryheaderRowDeleted(Me, New view_data_entryheaderRowChangeEvent(CType(e.Row,view_data_entryheaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.view_data_entryheaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent view_data_entryheaderRowDeleting(Me, New view_data_entryheaderRowChangeEvent(CType(e.Row,view_data_entryheaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_data_entryheaderRow(ByVal row As view_data_entryheaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As reports_dataset = New reports_dataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "view_data_entryheaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class view_cost_sheetDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_cost_sheetRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "view_cost_sheet"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event view_cost_sheetRowChanging As view_cost_sheetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event view_cost_sheetRowChanged As view_cost_sheetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event view_cost_sheetRowDeleting As view_cost_sheetRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event view_cost_sheetRowDeleted As view_cost_sheetRowChangeEventHandler
        
    End Class
    
End Class
