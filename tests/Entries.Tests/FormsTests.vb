Imports System.Reflection
Imports System.Windows.Forms
Public Class FormsTests
    ' The forms' controls and handlers are Friend / Private: reached by reflection.
    Private Shared Function member(ByVal f As Object, ByVal n As String) As Object
        Return f.GetType().GetProperty(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function
    Private Shared Sub handler(ByVal f As Object, ByVal n As String)
        f.GetType().GetMethod(n, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ' Ribbon Countries: New, a code and a name, Save adds the row, and the list shows it.
    <Fact>
    Public Sub Control_files_save_adds_a_country()
        Dim mcode As String = "T" & (DateTime.Now.Ticks Mod 100000000).ToString
        Dim f As New Entries.frmControlsGeneric With {.control_mode = "COUNTRY CODES"}
        f.Show()
        member(f, "btnnew").PerformClick()
        member(f, "textcode").EditValue = mcode
        member(f, "textdescription").EditValue = "TESTLAND"
        member(f, "btnsave").PerformClick()
        Dim mrows As DataTable = Entries.DataAccessLayer.generic_dataset(CommandType.Text, "select description from cat_countries where code = @mcode", {"@mcode"}, {mcode}).Tables(0)
        Assert.Equal("TESTLAND", mrows.Rows(0)(0))
        Assert.Single(CType(member(f, "GridControl1").DataSource, DataTable).Select("code = '" & mcode & "'"))
        f.Close()
    End Sub

    ' Default Values' loading port '...': a port found by name lands in the owner's code and name fields.
    <Fact>
    Public Sub Port_picker_fills_the_owners_loading_port()
        Dim owner As New Entries.FrmDefaultValues
        Dim f As New Entries.frmlocodes With {.mloading_mode = "DEFAULT_ORIGINAL", .Owner = owner}
        f.Show()
        member(f, "textsearch").Text = "MIAMI"
        member(f, "btnsearch").PerformClick()
        handler(f, "GridView1_DoubleClick")
        Assert.Equal("USMIA", member(owner, "textloadingPort").Text)
        Assert.Equal("MIAMI, UNITED STATES", member(owner, "textLoadingName").Text)
        Assert.True(f.IsDisposed)
    End Sub

    ' Social Fee: New - Regular leaves the read-only code blank, and Save adds the fee under the next F<n> code.
    <Fact>
    Public Sub New_regular_fee_is_saved_under_a_new_code()
        Dim mdescription As String = "FEE" & (DateTime.Now.Ticks Mod 100000000).ToString
        Dim f As New Entries.FormSocialFee With {.mcurrent_mode = "SOCIAL_FEE"}
        f.Show()
        member(f, "btnregular").PerformClick()
        member(f, "textrate").EditValue = 2.5D
        member(f, "textdescription").Text = mdescription
        member(f, "textcoefficient").EditValue = 1D
        member(f, "btnsave").PerformClick()
        Dim mrows() As DataRow = CType(member(f, "GridControl1").DataSource, DataTable).Select("description = '" & mdescription & "'")
        Assert.Matches("^F[0-9]+$", mrows(0)("fee_code").ToString)
        f.Close()
    End Sub

    ' Entry header's Regime: the regime / CPC picked in FormRegimeSearch lands in the owning FrmMain's fields.
    <Fact>
    Public Sub Regime_pick_fills_the_entry_header()
        Dim owner As New Entries.FrmMain
        owner.Show()
        Dim f As New Entries.FormRegimeSearch With {.mcurrent_mode = "REGIME", .Owner = owner}
        member(f, "GridControl1").DataSource = member(owner, "cpcgrid").DataSource
        f.Show()
        handler(f, "GridView_DoubleClick")
        Assert.Equal({"IM4", "4000"}, {member(owner, "textregime").Text, member(owner, "textcpc").Text})
        Assert.True(f.IsDisposed)
        owner.Close()
    End Sub

    ' CPCs ▸ Adm. Fee Except.: an exemption under the admin fee AF is listed with that fee's description.
    <Fact>
    Public Sub Admin_fee_exemption_is_listed_with_its_admin_fee()
        Dim mrecord = Entries.DataAccessLayer.generic_dataset(CommandType.Text, "insert into cat_social_extensions (regime_code, cpc_code, tariff_code, fee_code, date_created, code_type)" &
            " values (@mregime, @mcpc, @mtariff, @mfee, curdate(), @mtype); select last_insert_id()", {"@mregime", "@mcpc", "@mtariff", "@mfee", "@mtype"},
            {"IM4", "4000", "8471.3000", "AF", "ADMIN"}).Tables(0).Rows(0)(0)
        Dim f As New Entries.FormSocialExemptions With {.mcode_type = "ADMIN"}
        f.Show()
        Dim mrows() As DataRow = CType(member(f, "GridControl1").DataSource, DataTable).Select("record_number = " & mrecord)
        f.Close()
        Entries.DataAccessLayer.generic_dataset(CommandType.Text, "delete from cat_social_extensions where record_number = @mrecord", {"@mrecord"}, {mrecord.ToString})
        Assert.Equal("ADMIN FEE", mrows.Single()("description"))
    End Sub
End Class
