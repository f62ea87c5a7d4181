' Sets up the main form at startup from a single call that returns a DataSet of many tables. Each
' lookup editor is bound to one of those tables, picked by its position, and the CPC grid and
' GridControl3 get their own tables. One settings row fills the form-level fields mgroup_mode,
' mfile_filter, gtariffNumber and mlimit. After the bindings, the form-level mcaller_routine
' decides the next step: "WAREHOUSE" opens one entry with its new and save buttons disabled, and
' otherwise a "STARTUP" setting loads the entry list and shows its tab. The two click handlers
' hide the sliding search panel and start a new entry of the current mentrytype.
#Region "Imports"
Imports DevExpress.LookAndFeel
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Data
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Math
Imports Microsoft.Office.Interop.Excel
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraGrid.Views.Base
#End Region

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' mcurrent_setting is compared with "STARTUP" and passed on to load_entries, and
    ''' mcalling_entry is read only in the warehouse branch, where it becomes mentryNumber.
    ''' </summary>
    Private Sub load_startup_files(ByVal mcurrent_setting As String, ByVal mcalling_source As String, ByVal mcalling_entry As Integer)

        ''ds types

        Dim custdetails As DataSet
        ' The first argument is the mode "STARTUP", and every other argument is an empty string,
        ' zero or Date.Today. The result's tables are read by position below, so the order of
        ' result sets is a contract: if one were added, removed or moved, every later index would
        ' bind the wrong list or fail with an index error.
        custdetails = utilities.sp_data_entryheader("STARTUP", 0, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", Date.Today, Date.Today, Date.Today, "", "", Date.Today, "", "", "", 0, "", "", "", "", "", Date.Today, "", "", "", 0, "", 0, "", "", 0, "", Date.Today, "", Date.Today, "", "", "", "", 0, 0, 0, 0)

        'load app logo
        PictureEdit1.Image = utilities.read_logo("XXX")

        'hide all layout buttons
        LineItems.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden

        'populate countries
        With cbo_Cat_countries
            ' Table 0 rows have description and code columns, so the editor shows the description
            ' while EditValue holds the code. NullText is the prompt shown while no value is
            ' selected.
            .Properties.DataSource = custdetails.Tables(0)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Country of Origin"
        End With

        With cbo_cat_destinationcountry
            ' This editor, cbocountryofOrigin, cbocountryofOrigin_sum and lookupsum_country all
            ' get the same DataTable object as table 0, so a row change made through one binding
            ' shows in all of them.
            .Properties.DataSource = custdetails.Tables(0)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Country of Destination"
        End With

        With cbocountryofOrigin
            .Properties.DataSource = custdetails.Tables(0)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Country of Origin"
        End With

        With cbocountryofOrigin_sum
            .Properties.DataSource = custdetails.Tables(0)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Country of Origin"
        End With

        With cbo_cat_importers
            ' Table 1 shows the name column instead of description, and it has no NullText, so an
            ' empty selection shows the editor's default prompt.
            .Properties.DataSource = custdetails.Tables(1)
            .Properties.DisplayMember = "name"
            .Properties.ValueMember = "code"
        End With

        With lookupsum_country
            .Properties.DataSource = custdetails.Tables(0)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Country of Origin"
        End With

        With cbo_cat_suppliers
            ' Table 2 is shared by two supplier editors, and both display name and store code.
            .Properties.DataSource = custdetails.Tables(2)
            .Properties.DisplayMember = "name"
            .Properties.ValueMember = "code"
        End With

        With cbo_cat_item_supplier
            .Properties.DataSource = custdetails.Tables(2)
            .Properties.DisplayMember = "name"
            .Properties.ValueMember = "code"
        End With

        With cbo_cat_currencies
            ' Table 3 feeds every currency editor in this method. cbo_cat_currencies is bound here
            ' and again with identical settings further down, so only the second binding is in
            ' effect afterwards.
            .Properties.DataSource = custdetails.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With

        With cbocurrency
            .Properties.DataSource = custdetails.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With

        With cbo_cat_fobcurrency
            .Properties.DataSource = custdetails.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With

        With cbo_cat_currencies
            .Properties.DataSource = custdetails.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With

        With cbo_cat_frtcurrency
            .Properties.DataSource = custdetails.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With
        With cbo_cat_inscurrency
            .Properties.DataSource = custdetails.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With

        With cbo_cat_dracurrency
            .Properties.DataSource = custdetails.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With

        With cbo_cat_othcurrency
            .Properties.DataSource = custdetails.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With

        With cbo_cat_lancurrency
            .Properties.DataSource = custdetails.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With
        With cboentrycurrencycode
            .Properties.DataSource = custdetails.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With

        With cbo_cat_regimes
            .Properties.DataSource = custdetails.Tables(4)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
        End With
        With cbo_cat_deliveryTerms
            .Properties.DataSource = custdetails.Tables(6)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
        End With
        With cbo_cat_banks
            .Properties.DataSource = custdetails.Tables(7)
            ' Bank rows use other column names: branch_name is shown and branchid is stored, so
            ' EditValue for this editor is a branch id, not a code.
            .Properties.DisplayMember = "branch_name"
            .Properties.ValueMember = "branchid"
        End With
        With cbo_cat_paymentterms
            .Properties.DataSource = custdetails.Tables(8)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
        End With
        With cboentrypaymentcode
            ' Tables 8 and 10 are each shared by a catalogue editor and an entry-header editor, so
            ' both lists of a pair always offer the same choices.
            .Properties.DataSource = custdetails.Tables(8)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
        End With
        With cbo_cat_goodsLocations
            .Properties.DataSource = custdetails.Tables(9)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
        End With

        With cbo_cat_offices
            .Properties.DataSource = custdetails.Tables(10)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
        End With

        With cboentrycustomsoffice
            .Properties.DataSource = custdetails.Tables(10)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
        End With
        With cbo_cat_declarants
            .Properties.DataSource = custdetails.Tables(11)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"

        End With

        With cbopackages
            .Properties.DataSource = custdetails.Tables(12)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Package Code"
        End With

        With cbopackages_sum
            .Properties.DataSource = custdetails.Tables(12)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Package Code"
        End With

        With cbo_cat_vessel
            .Properties.DataSource = custdetails.Tables(13)
            .Properties.DisplayMember = "vessel_name"
            .Properties.ValueMember = "vessel_code"
            .Properties.NullText = "Vessel name"
        End With

        With cbo_cat_agreements
            ' Table 17 backs three agreement editors, one each for the catalogue, the item and the
            ' summary, all showing description and storing code.
            .Properties.DataSource = custdetails.Tables(17)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Agreement Type"
        End With

        With cboagreementB
            .Properties.DataSource = custdetails.Tables(17)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Agreement Type"
        End With
        With cboagreementB_sum
            .Properties.DataSource = custdetails.Tables(17)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Agreement Type"
        End With
        With cbo_cat_documenttype
            .Properties.DataSource = custdetails.Tables(18)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Document Type"
        End With

        With cboentrydocumenttype
            .Properties.DataSource = custdetails.Tables(18)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Document Type"
        End With

        With cbo_cat_vehicletype
            .Properties.DataSource = custdetails.Tables(19)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Vehicle Types"
        End With

        With lookupattachmenttypes
            .Properties.DataSource = custdetails.Tables(35)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Attached Documents"
        End With

        With Lookupcertificates
            ' Certificate rows, like importers and suppliers, are displayed by name.
            .Properties.DataSource = custdetails.Tables(26)
            .Properties.DisplayMember = "name"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Certificate Types"
        End With

        With lookupwarehouse
            .Properties.DataSource = custdetails.Tables(20)
            ' Both DisplayMember and ValueMember are code, so the warehouse list shows only codes,
            ' and the text seen is also the stored value.
            .Properties.DisplayMember = "code"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Warehouses"
        End With

        With lookupexcisetax.Properties
            ' The stored value is exciserate_id, a rate identifier rather than a code. An empty
            ' NullText leaves the box blank when nothing is chosen, as in the next three lookups.
            .DataSource = custdetails.Tables(27)
            .DisplayMember = "description"
            .ValueMember = "exciserate_id"
            .NullText = ""
        End With
        With lookuprrdtax.Properties
            .DataSource = custdetails.Tables(28)
            .DisplayMember = "description"
            .ValueMember = "rrdrate_id"
            .NullText = ""
        End With
        With lookuptypes.Properties
            .DataSource = custdetails.Tables(31)
            .DisplayMember = "description"
            .ValueMember = "type_code"
            .NullText = ""
        End With
        With lookupnatures.Properties
            .DataSource = custdetails.Tables(32)
            .DisplayMember = "description"
            .ValueMember = "nature_code"
            .NullText = ""
        End With
        'end sum lookups

        'freight
        With lookupfreights.Properties
            .DataSource = custdetails.Tables(33)
            .DisplayMember = "description"
            .ValueMember = "freight_code"
            .NullText = ""
        End With
        'end freight

        'get extended values
        mextended_table = custdetails.Tables(34)

        'cpcs grid
        cpcgrid.DataSource = custdetails.Tables(14)
        ' The same DataTable object serves as the grid's source and as mregime_cpc_table, so edits
        ' made in the grid appear in the field and the reverse.
        mregime_cpc_table = custdetails.Tables(14)

        GridControl3.DataSource = custdetails.Tables(15)
        ' Table 16 must hold at least one row; if it is empty, Rows(0) throws and the rest of the
        ' startup does not run. Only the first row is read.
        With custdetails.Tables(16).Rows(0)
            mgroup_mode = .Item("grouping_mode").ToString
            mfile_filter = .Item("file_filter").ToString
            gtariffNumber = .Item("tariff_number").ToString
            ' The text is converted to a number, Int truncates it toward negative infinity and
            ' CInt stores it, so "30" gives 30 and "12.7" gives 12. Empty or non-numeric text
            ' makes the conversion throw.
            mlimit = CInt(Int(.Item("warehouse_limit_days").ToString))
        End With

        'grouping lookup
        With cbogroupingmode.Properties
            ' The grouping list stores grouping_mode, the same column that the settings row above
            ' supplied for mgroup_mode.
            .DataSource = custdetails.Tables(29)
            .DisplayMember = "description"
            .ValueMember = "grouping_mode"
        End With

        'check for warehouse
        If mcaller_routine = "WAREHOUSE" Then
            mentryNumber = mcalling_entry

            ' The entry is loaded and its totals recalculated only after every lookup is bound and
            ' the settings fields are set, so both calls run against a fully prepared form.
            load_selection(mentryNumber)
            reload_summary_totals(mentryNumber)

            ' In this mode the user can view the entry but cannot create or save an entry or an
            ' item.
            btnnew.Enabled = False
            BtnSave.Enabled = False
            BTNNewItem.Enabled = False
            btnSaveitem.Enabled = False

        ElseIf mcurrent_setting = "STARTUP" Then

            ' The flag passed is the reverse of gshow_all: "Y" passes "N" and any other value
            ' passes "Y". The current musername is passed in both cases.
            If gshow_all = "Y" Then
                load_entries(mcurrent_setting, True, "N", musername)
            Else
                load_entries(mcurrent_setting, True, "Y", musername)

            End If
            ' The tab switch happens only on the startup path; the warehouse path leaves the
            ' selected tab unchanged.
            XtraTab.SelectedTabPage = XtraTabPage9
        End If
        ' Forces a full garbage collection once loading ends. The local custdetails goes out of
        ' scope, but its tables stay alive while the controls and fields still reference them.
        GC.Collect()
    End Sub

 
    Private Sub btnhide_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Slides the EntrySearch panel out of view.
        EntrySearch.HideSliding()
    End Sub
    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs)
      
        ' The type of the new entry comes from the form-level mentrytype, not from the button, so
        ' whatever type is set at the time of the click is used.
        new_entry(mentrytype)

    End Sub

End Class
