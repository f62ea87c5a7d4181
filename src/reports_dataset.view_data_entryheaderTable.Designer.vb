Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_data_entryheaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_data_entryheaderRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Consignee_streetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignee_street
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Consignee_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignee_City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sequence_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsequence_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_of_exitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_of_exit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property time_of_exitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntime_of_exit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Actual_office_of_exit_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActual_office_of_exit_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Actual_office_of_exit_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActual_office_of_exit_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exit_referenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexit_reference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property commentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sad_flowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsad_flow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property noitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnoitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nopkgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnopkg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property declaration_placeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeclaration_place
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property declaration_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeclaration_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cargo_descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncargo_description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Number_of_the_formColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_of_the_form
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Total_number_of_formsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_number_of_forms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Number_of_loading_listsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_of_loading_lists
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property representativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepresentative
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property destinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndestination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property financial_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinancial_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rowidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrowid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property operationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoperation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property performed_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperformed_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_performedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_performed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property loss_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnloss_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_data_entryheaderRow
            Get
                Return CType(Me.Rows(index),view_data_entryheaderRow)
            End Get
        End Property
        
        Public Event view_data_entryheaderRowChanging As view_data_entryheaderRowChangeEventHandler
        
        Public Event view_data_entryheaderRowChanged As view_data_entryheaderRowChangeEventHandler
        
        Public Event view_data_entryheaderRowDeleting As view_data_entryheaderRowChangeEventHandler
        
        Public Event view_data_entryheaderRowDeleted As view_data_entryheaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_data_entryheaderRow(ByVal row As view_data_entryheaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_data_entryheaderRow( _
                        ByVal entry_no As Decimal,  _
                        ByVal transaction_type As String,  _
                        ByVal country_origin As String,  _
                        ByVal importer_code As String,  _
                        ByVal supplier_code As String,  _
                        ByVal default_currency As String,  _
                        ByVal declaration_type As String,  _
                        ByVal last_port As String,  _
                        ByVal delivery_term As String,  _
                        ByVal bank_branch As String,  _
                        ByVal payment_term As String,  _
                        ByVal goods_location As String,  _
                        ByVal customs_office As String,  _
                        ByVal declarant_code As String,  _
                        ByVal Loading_port As String,  _
                        ByVal Discharge_place As String,  _
                        ByVal Manifest_reference As String,  _
                        ByVal invoice_number As String,  _
                        ByVal reference_number As String,  _
                        ByVal arrival_date As Date,  _
                        ByVal invoice_date As Date,  _
                        ByVal document_date As Date,  _
                        ByVal inventory_mode As String,  _
                        ByVal created_by As String,  _
                        ByVal date_created As Date,  _
                        ByVal used_by As String,  _
                        ByVal line_count As UInteger,  _
                        ByVal entry_status As String,  _
                        ByVal vessel_code As String,  _
                        ByVal insurance As Decimal,  _
                        ByVal freight As Decimal,  _
                        ByVal drayage As Decimal,  _
                        ByVal other_charges As Decimal,  _
                        ByVal landing_charge As Decimal,  _
                        ByVal fob_xch_rate As Decimal,  _
                        ByVal ins_xch_rate As Decimal,  _
                        ByVal frt_xch_rate As Decimal,  _
                        ByVal dra_xch_rate As Decimal,  _
                        ByVal oth_xch_rate As Decimal,  _
                        ByVal lan_xch_rate As Decimal,  _
                        ByVal ins_xch_currency As String,  _
                        ByVal frt_xch_currency As String,  _
                        ByVal dra_xch_currency As String,  _
                        ByVal oth_xch_currency As String,  _
                        ByVal lan_xch_currency As String,  _
                        ByVal grouping_mode As String,  _
                        ByVal entry_ratio As Decimal,  _
                        ByVal bz_ratio As Decimal,  _
                        ByVal landing_gst As Decimal,  _
                        ByVal agreement_code As String,  _
                        ByVal total_fob As Decimal,  _
                        ByVal document_type_code As String,  _
                        ByVal document_number As String,  _
                        ByVal container_number As String,  _
                        ByVal due_date As Date,  _
                        ByVal Consignee_name As String,  _
                        ByVal Consignee_street As String,  _
                        ByVal Consignee_City As String,  _
                        ByVal sequence_number As UInteger,  _
                        ByVal date_of_exit As Date,  _
                        ByVal time_of_exit As String,  _
                        ByVal Actual_office_of_exit_code As String,  _
                        ByVal Actual_office_of_exit_name As String,  _
                        ByVal exit_reference As String,  _
                        ByVal comments As String,  _
                        ByVal sad_flow As String,  _
                        ByVal noitem As UInteger,  _
                        ByVal nopkg As UInteger,  _
                        ByVal declaration_place As String,  _
                        ByVal declaration_date As Date,  _
                        ByVal cargo_description As String,  _
                        ByVal Number_of_the_form As UInteger,  _
                        ByVal Total_number_of_forms As UInteger,  _
                        ByVal Number_of_loading_lists As UInteger,  _
                        ByVal representative As String,  _
                        ByVal destination As String,  _
                        ByVal financial_id As UInteger,  _
                        ByVal rowid As UInteger,  _
                        ByVal operation As String,  _
                        ByVal performed_by As String,  _
                        ByVal date_performed As Date,  _
                        ByVal loss_rate As Decimal) As view_data_entryheaderRow
            Dim view_data_entryheaderRowRow As view_data_entryheaderRow = CType(Me.NewRow,view_data_entryheaderRow)
            Dim columnValuesArray() As Object = New Object() {entry_no, transaction_type, country_origin, importer_code, supplier_code, default_currency, declaration_type, last_port, delivery_term, bank_branch, payment_term, goods_location, customs_office, declarant_code, Loading_port, Discharge_place, Manifest_reference, invoice_number, reference_number, arrival_date, invoice_date, document_date, inventory_mode, created_by, date_created, used_by, line_count, entry_status, vessel_code, insurance, freight, drayage, other_charges, landing_charge, fob_xch_rate, ins_xch_rate, frt_xch_rate, dra_xch_rate, oth_xch_rate, lan_xch_rate, ins_xch_currency, frt_xch_currency, dra_xch_currency, oth_xch_currency, lan_xch_currency, grouping_mode, entry_ratio, bz_ratio, landing_gst, agreement_code, total_fob, document_type_code, document_number, container_number, due_date, Consignee_name, Consignee_street, Consignee_City, sequence_number, date_of_exit, time_of_exit, Actual_office_of_exit_code, Actual_office_of_exit_name, exit_reference, comments, sad_flow, noitem, nopkg, declaration_place, declaration_date, cargo_description, Number_of_the_form, Total_number_of_forms, Number_of_loading_lists, representative, destination, financial_id, rowid, operation, performed_by, date_performed, loss_rate}
            view_data_entryheaderRowRow.ItemArray = columnValuesArray
            Me.Rows.Add(view_data_entryheaderRowRow)
            Return view_data_entryheaderRowRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByrowid(ByVal rowid As UInteger) As view_data_entryheaderRow
            Return CType(Me.Rows.Find(New Object() {rowid}),view_data_entryheaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_data_entryheaderDataTable = CType(MyBase.Clone,view_data_entryheaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_data_entryheaderDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnentry_no = MyBase.Columns("entry_no")
            Me.columntransaction_type = MyBase.Columns("transaction_type")
            Me.columncountry_origin = MyBase.Columns("country_origin")
            Me.columnimporter_code = MyBase.Columns("importer_code")
            Me.columnsupplier_code = MyBase.Columns("supplier_code")
            Me.columndefault_currency = MyBase.Columns("default_currency")
            Me.columndeclaration_type = MyBase.Columns("declaration_type")
            Me.columnlast_port = MyBase.Columns("last_port")
            Me.columndelivery_term = MyBase.Columns("delivery_term")
            Me.columnbank_branch = MyBase.Columns("bank_branch")
            Me.columnpayment_term = MyBase.Columns("payment_term")
            Me.columngoods_location = MyBase.Columns("goods_location")
            Me.columncustoms_office = MyBase.Columns("customs_office")
            Me.columndeclarant_code = MyBase.Columns("declarant_code")
            Me.columnLoading_port = MyBase.Columns("Loading_port")
            Me.columnDischarge_place = MyBase.Columns("Discharge_place")
            Me.columnManifest_reference = MyBase.Columns("Manifest_reference")
            Me.columninvoice_number = MyBase.Columns("invoice_number")
            Me.columnreference_number = MyBase.Columns("reference_number")
            Me.columnarrival_date = MyBase.Columns("arrival_date")
            Me.columninvoice_date = MyBase.Columns("invoice_date")
            Me.columndocument_date = MyBase.Columns("document_date")
            Me.columninventory_mode = MyBase.Columns("inventory_mode")
            Me.columncreated_by = MyBase.Columns("created_by")
            Me.columndate_created = MyBase.Columns("date_created")
            Me.columnused_by = MyBase.Columns("used_by")
            Me.columnline_count = MyBase.Columns("line_count")
            Me.columnentry_status = MyBase.Columns("entry_status")
            Me.columnvessel_code = MyBase.Columns("vessel_code")
            Me.columninsurance = MyBase.Columns("insurance")
            Me.columnfreight = MyBase.Columns("freight")
            Me.columndrayage = MyBase.Columns("drayage")
            Me.columnother_charges = MyBase.Columns("other_charges")
            Me.columnlanding_charge = MyBase.Columns("landing_charge")
            Me.columnfob_xch_rate = MyBase.Columns("fob_xch_rate")
            Me.columnins_xch_rate = MyBase.Columns("ins_xch_rate")
            Me.columnfrt_xch_rate = MyBase.Columns("frt_xch_rate")
            Me.columndra_xch_rate = MyBase.Columns("dra_xch_rate")
            Me.columnoth_xch_rate = MyBase.Columns("oth_xch_rate")
            Me.columnlan_xch_rate = MyBase.Columns("lan_xch_rate")
            Me.columnins_xch_currency = MyBase.Columns("ins_xch_currency")
            Me.columnfrt_xch_currency = MyBase.Columns("frt_xch_currency")
            Me.columndra_xch_currency = MyBase.Columns("dra_xch_currency")
            Me.columnoth_xch_currency = MyBase.Columns("oth_xch_currency")
            Me.columnlan_xch_currency = MyBase.Columns("lan_xch_currency")
            Me.columngrouping_mode = MyBase.Columns("grouping_mode")
            Me.columnentry_ratio = MyBase.Columns("entry_ratio")
            Me.columnbz_ratio = MyBase.Columns("bz_ratio")
            Me.columnlanding_gst = MyBase.Columns("landing_gst")
            Me.columnagreement_code = MyBase.Columns("agreement_code")
            Me.columntotal_fob = MyBase.Columns("total_fob")
            Me.columndocument_type_code = MyBase.Columns("document_type_code")
            Me.columndocument_number = MyBase.Columns("document_number")
            Me.columncontainer_number = MyBase.Columns("container_number")
            Me.columndue_date = MyBase.Columns("due_date")
            Me.columnConsignee_name = MyBase.Columns("Consignee_name")
            Me.columnConsignee_street = MyBase.Columns("Consignee_street")
            Me.columnConsignee_City = MyBase.Columns("Consignee_City")
            Me.columnsequence_number = MyBase.Columns("sequence_number")
            Me.columndate_of_exit = MyBase.Columns("date_of_exit")
            Me.columntime_of_exit = MyBase.Columns("time_of_exit")
            Me.columnActual_office_of_exit_code = MyBase.Columns("Actual_office_of_exit_code")
            Me.columnActual_office_of_exit_name = MyBase.Columns("Actual_office_of_exit_name")
            Me.columnexit_reference = MyBase.Columns("exit_reference")
            Me.columncomments = MyBase.Columns("comments")
            Me.columnsad_flow = MyBase.Columns("sad_flow")
            Me.columnnoitem = MyBase.Columns("noitem")
            Me.columnnopkg = MyBase.Columns("nopkg")
            Me.columndeclaration_place = MyBase.Columns("declaration_place")
            Me.columndeclaration_date = MyBase.Columns("declaration_date")
            Me.columncargo_description = MyBase.Columns("cargo_description")
            Me.columnNumber_of_the_form = MyBase.Columns("Number_of_the_form")
            Me.columnTotal_number_of_forms = MyBase.Columns("Total_number_of_forms")
            Me.columnNumber_of_loading_lists = MyBase.Columns("Number_of_loading_lists")
            Me.columnrepresentative = MyBase.Columns("representative")
            Me.columndestination = MyBase.Columns("destination")
            Me.columnfinancial_id = MyBase.Columns("financial_id")
            Me.columnrowid = MyBase.Columns("rowid")
            Me.columnoperation = MyBase.Columns("operation")
            Me.columnperformed_by = MyBase.Columns("performed_by")
            Me.columndate_performed = MyBase.Columns("date_performed")
            Me.columnloss_rate = MyBase.Columns("loss_rate")
        End Sub
        
    End Class
    
End Class
