Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Disposing this container disposes every component added to it. A component that was never
    ''' added is not released through it. Unlike the controls it is Private, so nothing outside the
    ''' class can add to it or dispose it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend lets any code in the same assembly reach this field, not only FrmMain. Because it is
    ''' WithEvents, the compiler turns it into a property. Assigning a new TextEdit detaches every
    ''' Handles-clause handler from the old instance and attaches it to the new one. Assigning
    ''' Nothing leaves those handlers with no event source.
    ''' </summary>
    Friend WithEvents textothrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textdrarate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textinsrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textfrtrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textfobrate As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A LookUpEdit's EditValue holds the ValueMember value of the chosen row, while Text shows the
    ''' DisplayMember. Code that tests the selection should read EditValue. Before a row is chosen,
    ''' EditValue can be Nothing or DBNull, and a DBNull value makes CStr or CDbl throw
    ''' InvalidCastException.
    ''' </summary>
    Friend WithEvents cbo_cat_lancurrency As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbo_cat_othcurrency As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbo_cat_dracurrency As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbo_cat_inscurrency As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbo_cat_frtcurrency As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbo_cat_fobcurrency As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' EditValue is an Object and Text is a String. Converting an empty Text with CDbl throws
    ''' InvalidCastException, so a field left blank must be checked before it is used in arithmetic.
    ''' </summary>
    Friend WithEvents textcalculatedratio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textlanding As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textother As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textdrayage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textsummaryinsurance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textsummaryfreight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents texttotalfob As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' The numbers in these label names give no on-screen order that the fields reveal. Find a
    ''' label by its parent container and position rather than by its number.
    ''' </summary>
    Friend WithEvents LabelControl106 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl107 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl108 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl109 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl110 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl111 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl112 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl113 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl114 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl115 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl116 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl121 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl122 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Disposing a GroupBox also disposes every control in its Controls collection, so the editors
    ''' placed inside it go with it.
    ''' </summary>
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A GridColumn shows data only when its FieldName matches a column of the grid's data source.
    ''' With no match the cells stay empty and no error is raised.
    ''' </summary>
    Friend WithEvents GridColumn142 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A BarStaticItem only displays text in a bar, and the user cannot edit it. Its Caption is the
    ''' property code sets to change what it shows.
    ''' </summary>
    Friend WithEvents BarStaticItem6 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LabelControl245 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsupplierscity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textsupplieraddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl248 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl247 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl246 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textconsigneeaddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl249 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl250 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl251 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRegime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textmanifest_reference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbo_cat_regimes As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbo_cat_offices As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' When the user clears this DateEdit, EditValue becomes Nothing, and reading its DateTime
    ''' property then yields DateTime.MinValue rather than throwing. Code that stores the date must
    ''' check for that value.
    ''' </summary>
    Friend WithEvents DtArrival_Date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbo_cat_paymentterms As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbo_cat_banks As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textconsigneescity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl252 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textbranchid As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' This is a LabelControl despite its prefix. It has Text but no EditValue, and the user cannot
    ''' type into it.
    ''' </summary>
    Friend WithEvents textselectedentry As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A BarDockControl takes one edge of the form and hosts the bars a BarManager docks there. The
    ''' form's other docked controls are laid out in the space it leaves.
    ''' </summary>
    Friend WithEvents BarDockControl11 As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' A BarButtonItem raises ItemClick, not Click, so its handler needs Handles
    ''' barbtnacehardware.ItemClick. One item can appear as links on several bars, and every link
    ''' raises this same event.
    ''' </summary>
    Friend WithEvents barbtnacehardware As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' SimpleButton raises Click, unlike the BarButtonItem fields, which raise ItemClick. Handlers
    ''' for the two kinds are not interchangeable.
    ''' </summary>
    Friend WithEvents btnclose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCloseItemsForms As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Disposing a Panel disposes the controls it contains. A Panel docked inside another also
    ''' moves and resizes with its parent.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents barbuttoncpcs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnresequence As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Controls on a tab page that is not selected still exist and keep their values. Code may read
    ''' or set them whichever page the user is viewing.
    ''' </summary>
    Friend WithEvents XtraTabPage13 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' A GridControl draws its rows through a view such as a GridView. The numbers in GridControl2
    ''' and GridView15 do not show which view belongs to which control; the grid's MainView setting
    ''' decides that.
    ''' </summary>
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView15 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn153 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn154 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn155 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn156 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is a template for in-place cell editors. One item can be assigned to
    ''' several columns, and changing its settings changes every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn157 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn158 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn159 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn160 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn161 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn162 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn163 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn164 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn165 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn166 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn167 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn168 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn169 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn170 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn171 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn172 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn173 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn174 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn175 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn176 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The check box maps each cell value to a checked state through ValueChecked and
    ''' ValueUnchecked. These default to True and False, so a column holding other values needs them
    ''' set to match.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn177 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Clicking the link raises OpenLink. Unless a handler sets e.Handled, the editor starts the
    ''' link text as a process.
    ''' </summary>
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents GridColumn178 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The pages of this tab control live in its TabPages collection. Removing a page from that
    ''' collection hides its controls but does not dispose them.
    ''' </summary>
    Friend WithEvents XtraTabControl4 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage14 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage15 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn135 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' EditValueChanged fires both when the user picks a row and when code assigns EditValue. A
    ''' handler for it therefore also runs while code is filling the form.
    ''' </summary>
    Friend WithEvents cbogroupingmode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents barauditheader As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnreopen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn179 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This is a hyperlink repository item like RepositoryItemHyperLinkEdit1, so the OpenLink rule
    ''' applies here as well. Any column given it as ColumnEdit shows its cells as links.
    ''' </summary>
    Friend WithEvents RepositoryTracking As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents GridColumn180 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonVessels As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, including changes made from code. Setting
    ''' this box while loading data runs its handler just as a user click would.
    ''' </summary>
    Friend WithEvents checkclosed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents textsupplier As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl97 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn190 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl188 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn192 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn193 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn194 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn195 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn196 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn197 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn198 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' EditValue here is the selected item or the typed text. SelectedIndex is -1 whenever the text
    ''' matches no entry in Items.
    ''' </summary>
    Friend WithEvents cboGridView As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridColumn199 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn200 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn201 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn202 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnconversiontool As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn208 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The default designer names TextEdit1 and TextEdit12 say nothing about content. The field
    ''' holding a given value is found only by where the control sits on the form.
    ''' </summary>
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn209 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl276 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mnuwaybill As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl279 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Setting Properties.ReadOnly stops the user from typing here, but code can still assign
    ''' EditValue.
    ''' </summary>
    Friend WithEvents textassessment As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn238 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn239 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents textbondingnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl281 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsourceentry As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl280 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarRelink As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btncancelentry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarBtnTransit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemEPZ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn240 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This button and btnrefreshcurrency are separate controls, each with its own Click event. A
    ''' handler attached to one does not run for the other.
    ''' </summary>
    Friend WithEvents btncurrency As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnrefreshcurrency As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textsocialfeecode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl282 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textadminfeecode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btncheckSocial As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btncheckadmin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnoverleafMessage As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' As a BarButtonItem, this responds through ItemClick. An item whose Enabled is False raises
    ''' no ItemClick from any of its links.
    ''' </summary>
    Friend WithEvents btnAsycudaImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtncost3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btncoversheet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnaudit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn241 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' When a display format is set, Text returns the formatted string, so Text and EditValue can
    ''' differ. Read EditValue for the stored number.
    ''' </summary>
    Friend WithEvents texttotal_weight As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' These three DataTables are Nothing until assigned. Reading Rows or calling Select on one
    ''' before it is filled throws NullReferenceException.
    ''' </summary>
    Private entry_controls_table As DataTable
    ''' <summary>
    ''' Because this table is Private, only FrmMain's own code, including its other partial files,
    ''' can fill or replace it. DataTable.Select on it returns an empty array rather than Nothing
    ''' when no row matches the filter string.
    ''' </summary>
    Private mextended_table As DataTable
    ''' <summary>
    ''' A filter string given to Select must quote text values and escape any single quote inside
    ''' them, or Select throws EvaluateException.
    ''' </summary>
    Private mregime_cpc_table As DataTable

End Class
