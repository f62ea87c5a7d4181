Imports System.Reflection
Imports System.Windows.Forms
Imports DevExpress.XtraBars

' The program's own forms, with their designer code as written, on the DevExpress stand-in.
Public Class DevExpressTests
    ''' <summary>
    ''' Types text as keyboard input: each character goes as a WM_CHAR message (&amp;H102) to the
    ''' editor's first child control through Control's protected WndProc, reached by reflection, and
    ''' reading inner.Handle creates the window handle if it does not exist yet; the editor must
    ''' have at least one child control.
    ''' </summary>
    Private Shared Sub type_into(editor As Control, text As String)
        Dim inner As Control = editor.Controls(0)
        Dim wndproc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each ch As Char In text
            wndproc.Invoke(inner, New Object() {Message.Create(inner.Handle, &H102, New IntPtr(AscW(ch)), IntPtr.Zero)})
        Next
    End Sub

    <Fact>
    Public Sub Importers_form_refuses_to_validate_a_blank_required_field()
        Using f As New Entries.FrmImporters
            ' On a new form with nothing filled in, the validation provider must report failure
            ' for the blank required field.
            Assert.False(f.DxValidationProvider1.Validate())
        End Using
    End Sub

    <Fact>
    Public Sub Lookup_follows_the_picked_row_and_a_numeric_mask_refuses_letters()
        Using f As New Entries.FrmImporters With {.control_mode = "IMPORTERS"}
            f.Show() ' Load fills the country lookup from sp_cat_importers
            f.lookupcountry.EditValue = "US"
            ' Setting the key "US" must show the display text of the matching lookup row.
            Assert.Equal("UNITED STATES", f.lookupcountry.Text)
            Assert.Equal("US", CType(f.lookupcountry.Properties.GetDataSourceRowByKeyValue("US"), DataRowView)("code"))
        End Using
        Using f As New Entries.FormCustomsProcedures
            type_into(f.textgst, "12a.5x")
            ' The numeric mask drops the letters of "12a.5x", leaving 12.5.
            Assert.Equal(12.5D, CDec(f.textgst.EditValue))
        End Using
    End Sub

    <Fact>
    Public Sub Locking_the_ribbon_disables_every_item_but_security_and_opening_enables_them()
        Using f As New Entries.FormAlreNoMain
            ' Flattens pages, groups and item links into their items; as a deferred query it is
            ' enumerated afresh by each Assert.All.
            Dim items = From p In f.RibbonControl.Pages.Cast(Of Ribbon.RibbonPage)() From g In p.Groups.Cast(Of Ribbon.RibbonPageGroup)()
                        From l In g.ItemLinks.Cast(Of BarItemLink)() Select l.Item
            f.secure_application("LOCKED")
            ' Each failing item is reported by its Name.
            Assert.All(items.Where(Function(i) i IsNot f.BBtnSecurity), Sub(i) Assert.False(i.Enabled, i.Name))
            Assert.True(f.BBtnSecurity.Enabled)
            f.secure_application("OPEN ALL")
            Assert.All(items, Sub(i) Assert.True(i.Enabled, i.Name))
        End Using
    End Sub

    ' An entry opened as from the search grid docks its header below the auto-hide strip, whose Worksheet Items and search tabs stay at the form's top.
    <Fact>
    Public Sub Opening_an_entry_leaves_the_worksheet_items_and_search_tabs_in_sight()
        ' Takes the next entry number from sp_sequence_entrynumber and inserts a bare ORIGINAL
        ' header for it, so load_selection has a row to open.
        Dim mentry As Integer = Entries.DataAccessLayer.generic_selecter(4, "sp_sequence_entrynumber", New String() {}, New String() {}).Rows(0)(0)
        Entries.DataAccessLayer.generic_dataset(CommandType.Text, "insert into data_entryheader (entry_no, transaction_type, default_currency, fob_xch_rate) values (@e, 'ORIGINAL', 'USD', 2)", {"@e"}, {mentry})
        Using f As New Entries.FrmMain
            f.Show()
            f.load_selection(mentry)
            Assert.True(f.EntryHeader.Visible)
            ' The strip's bottom must lie between 1 and the header's top, so the strip ends below
            ' the form's first pixel and no lower than where the header starts.
            Assert.InRange(f.hideContainerTop.Bottom, 1, f.EntryHeader.Top)
        End Using
    End Sub

    ' System Modules: a Help module (a page its page list does not hold), picked and saved, keeps its page.
    <Fact>
    Public Sub System_modules_saves_a_help_module_with_its_page()
        Using f As New Entries.FormModule
            f.Show()
            ' Focuses the first grid row whose module_name is BTNHELP; First throws when the grid
            ' holds no such row.
            f.modulesview.FocusedRowHandle = Enumerable.Range(0, f.modulesview.RowCount).First(Function(i) f.modulesview.GetDataRow(i)("module_name") = "BTNHELP")
            GetType(Entries.FormModule).GetMethod("modulesview_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
            f.btnSave.PerformClick()
        End Using
        ' Read straight from security_modules after the form is disposed, the saved page must be
        ' "Help".
        Assert.Equal("Help", Entries.DataAccessLayer.generic_dataset(CommandType.Text, "select page from security_modules where module_name = 'BTNHELP'", {}, {}).Tables(0).Rows(0)(0))
    End Sub
End Class
