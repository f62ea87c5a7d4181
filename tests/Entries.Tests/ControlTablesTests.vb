Imports Entries

' The control-table screens' procedures, each through the program's own wrapper in utilities (one call per screen).
Public Class ControlTablesTests
    ''' <summary>
    ''' True only when exactly one row matches the DataTable.Select filter, so a missing row and a
    ''' duplicated row both fail the assertion.
    ''' </summary>
    Private Shared Function has(ByVal t As DataTable, ByVal mfilter As String) As Boolean
        Return t.Select(mfilter).Length = 1
    End Function

    <Fact>
    Public Sub Each_control_screen_saves_through_its_wrapper()
        ' A fresh code per run from the clock, "T" and the ticks modulo 10,000,000; ticks ending
        ' in 0001234 give "T1234".
        Dim k As String = "T" & (DateTime.Now.Ticks Mod 10000000).ToString
        Assert.True(has(sp_cat_vessels("ADDITION", "SHIP " & k, "US", "1", k, "ADMIN", "ADMIN").Tables(0), "vessel_code = '" & k & "'"))
        ' Adds a declarant, changes its description, then locates it; the LOCATE result's first
        ' row must carry the changed text.
        sp_cat_declarants("ADDITION", k, "DECL", "", "", "", "", "", "", "", "", "ADMIN", "", "N")
        sp_cat_declarants("MODIFY", k, "DECL CHANGED", "", "", "", "", "", "", "", "", "ADMIN", "", "N")
        Assert.Equal("DECL CHANGED", sp_cat_declarants("LOCATE", k, "", "", "", "", "", "", "", "", "", "ADMIN", "", "N").Tables(0).Rows(0)("description"))
        ' The branch is expected back under an id that joins the bank code and the branch code
        ' with a hyphen, "BNK-" plus k.
        Assert.True(has(sp_cat_bank_branches("ADDITION", "BNK", k, "BRANCH " & k, "", "", "ADMIN").Tables(0), "branch_id = 'BNK-" & k & "'"))
        Assert.True(has(sp_cat_customs_procedures("ADDITION", k, "PROC", 100, 0, 0, 0, 0, "ADMIN", "N").Tables(0), "code = '" & k & "' and id_exemption = 100"))
        ' MODIFY is expected to return the row for a fee code that no earlier call in this test
        ' added.
        Assert.True(has(sp_cat_fees_additional("MODIFY", k, 1.5D, "", "Y", "SOCIAL", 1, "", "ADMIN").Tables(0), "fee_code = '" & k & "' and rate = 1.5"))
        Assert.True(has(sp_cat_fees_admin("MODIFY", k, 2D, "", "N", "ADMIN FEE", "1", "").Tables(0), "fee_code = '" & k & "' and rate = 2"))
        Assert.True(has(sp_cat_fees_other("ADDITION", "COST " & k, 12.5D, "N", "ACTIVE", k, "N", "N", "N").Tables(0), "fee_code = '" & k & "' and fee_amount = 12.5"))
        Assert.True(has(sp_cat_case_conversions("ADDITION", "CASE " & k, 12, 0, 1).Tables(0), "description = 'CASE " & k & "'"))
        ' An eight-digit, zero-padded tariff number from the ticks modulo 100,000,000; ticks
        ' ending in 00012345 give "00012345".
        Dim mtariff As String = (DateTime.Now.Ticks Mod 100000000).ToString("00000000")
        sp_cat_tariff_book("ADDITION", mtariff, "ITEM", "TEST GOODS", "KG", "N", "N", "N", "", "", "N", "", "P")
        ' sp_cat_rates goes to has directly, so it gives the table itself, and its row must carry
        ' the tariff book's description "TEST GOODS".
        Assert.True(has(sp_cat_rates("ADDITION", mtariff, "MFN", 20D, 0, 0, 12.5D, "ACTIVE", "", "", 0, "ADMIN"), "agreement_code = 'MFN' and id_rate = 20 and description = 'TEST GOODS'"))
    End Sub

    <Fact>
    Public Sub Regimes_and_cpcs_save_through_their_forms()
        Dim k As String = "R" & (DateTime.Now.Ticks Mod 10000000).ToString
        Using f As New formregimes
            Dim ds As DataSet = GetType(formregimes).GetMethod("manage_regimes", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {"ADDITION", k, "REGIME " & k, "", "N", "Y", "N", "Y", "ADMIN", "N"})
            Assert.True(has(ds.Tables(0), "code = '" & k & "' and bond = 'Y' and adminfee = 'Y'"))
        End Using
        Using f As New FrmCPC
            Assert.True(has(f.sp_cat_cpcs("ADDITION", k, "C1", "CPC " & k, "Y", "N", "ADMIN", "", "").Tables(0), "regime = '" & k & "' and code = 'C1' and cfz = 'Y' and bond = 'N'"))
        End Using
    End Sub

    <Fact>
    Public Sub A_blank_code_is_refused()
        ' A code of one space counts as blank; any exception type passes if its message holds
        ' "must not be blank".
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Function() sp_cat_declarants("ADDITION", " ", "NO CODE", "", "", "", "", "", "", "", "", "ADMIN", "", "N"))
        Assert.Contains("must not be blank", ex.Message)
    End Sub

    ' Tariff: a new HS number, loaded in the tariff form, gets its first rate through New Rates and Save Rates (Active ticked).
    <Fact>
    Public Sub New_rates_give_a_new_hs_number_its_rate()
        ' musergroup is shared state on main, so this setting still holds for tests run after this
        ' one in the same process.
        main.musergroup = "ADMINISTRATOR"
        Dim mtariff As String = (DateTime.Now.Ticks Mod 100000000).ToString("00000000")
        sp_cat_tariff_book("ADDITION", mtariff, "ITEM", "NEW GOODS", "KG", "N", "N", "N", "", "", "N", "", "P")
        Using f As New frmTariff With {.mmode = "MENU"}
            f.Show()
            GetType(frmTariff).GetMethod("load_selected_item", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {mtariff})
            f.btnnewrate.PerformClick()
            f.cbo_cat_agreements.EditValue = "MFN" : f.textidrate.EditValue = 15D
            f.Lookuprrdrate.EditValue = 0 : f.lookupexcisetax.EditValue = 0
            ' Save Rates comes last, after the item is loaded into the shown form, New Rates is
            ' clicked and the agreement, rate, RRD and excise fields are filled.
            f.btnsaverate.PerformClick()
        End Using
        Assert.True(has(sp_cat_rates("LOCATE", mtariff, "MFN", 0D, 0D, 0, 0D, "", "", "", 0, "ADMIN"), "id_rate = 15 and tax_status = 'ACTIVE'"))
    End Sub
End Class
