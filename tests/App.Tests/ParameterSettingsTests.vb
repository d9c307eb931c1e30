Imports Xunit

''' <summary>The screen's jobs: open it, save it, and the pharmacy check, against the running site.</summary>
<Collection("Site")>
Public Class ParameterSettingsTests
    Private ReadOnly screen As New Screen()

    Public Sub New()
        ' This runs before each test, so a test's saves never reach the next test.
        Screen.ResetDatabase()
    End Sub

    <Fact>
    Public Sub OpenShowsTheBranchAndCounterSettings()
        screen.Open()
        Assert.Equal("OP Outlet", screen.Value("txtoutlet"))
        ' The hidden box keeps the code and the text box beside it shows that code's description.
        Assert.Equal("OU1", screen.Value("hdnoutlet"))
        Assert.Equal("150", screen.Value("txtregistrationfee"))
        Assert.Equal("GEN", screen.Value("ddlgeneralpattype"))
        ' The option comes from the patient-type list that the first load binds.
        Assert.Contains(">Senior Citizen</option>", screen.Html)
        Assert.Equal("SURGEON FEE", screen.Value("txtchiefdoctr"))
        Assert.Equal("01/01/1900", screen.Value("txtminimumdob"))
        Assert.True(screen.IsChecked("chkrefallow"))
        ' Counter-level (branch B1, counter C1), hospital and branch rows.
        Assert.Equal("Main Pharmacy", screen.Value("txtpharmacyoutlet"))
        Assert.Equal("OP Bill Serial", screen.Value("txtbillserial"))
        Assert.True(screen.IsChecked("chkcash"))
        Assert.False(screen.IsChecked("chkcompli"))
        Assert.Equal("Y", screen.Value("ddlcreditexpiry"))
        Assert.True(screen.IsChecked("chkuserwscashclose"))
    End Sub

    <Fact>
    Public Sub SaveStoresTheValuesAndOpeningShowsThem()
        screen.Open()
        ' The arguments are name/value pairs over the form as opened. Nothing removes the field
        ' from the post, which is how a browser sends an unchecked box. "on" is what a checked box
        ' without a value posts.
        Dim answer As String = screen.Save("txtregistrationfee", "175.50", "hdnoutlet", "OU2", "chkrefallow", Nothing,
            "chkcompli", "on", "hdnpharmacyoutlet", "PH2", "ddlcreditexpiry", "H", "chkuserwscashclose", Nothing, "txtminimumdob", "05/03/1990",
            "hdnprocorderoutlet", "BO2", "hdnconsultbillingcounter", "C2", "chkavoidfee", "on")
        ' The result comes back as a script call inside the partial-postback delta, not as page
        ' markup.
        Assert.Contains("ShowError('Info','Data saved successfully');", answer)
        Assert.Equal("175.50", Screen.Scalar("SELECT opn_regfee FROM op_parameter WHERE opc_mhcode = 'B1'"))
        Assert.Equal("PH2", Screen.Scalar("SELECT opc_phoutlet FROM mst_counter WHERE cnc_mhcode = 'B1' AND cnc_code = 'C1'"))
        ' The counter-level value is written only to the session's counter C1, so counter C2 of
        ' the same branch keeps its null.
        Assert.Equal(DBNull.Value, Screen.Scalar("SELECT opc_phoutlet FROM mst_counter WHERE cnc_mhcode = 'B1' AND cnc_code = 'C2'"))
        ' Opening the page again reloads it from the database, which proves the saved values
        ' round-trip.
        screen.Open()
        Assert.Equal("175.50", screen.Value("txtregistrationfee"))
        Assert.Equal("Casualty Outlet", screen.Value("txtoutlet"))
        Assert.Equal("OP Pharmacy", screen.Value("txtpharmacyoutlet"))
        Assert.Equal("05/03/1990", screen.Value("txtminimumdob"))
        Assert.Equal("H", screen.Value("ddlcreditexpiry"))
        Assert.False(screen.IsChecked("chkrefallow"))
        Assert.True(screen.IsChecked("chkcompli"))
        Assert.False(screen.IsChecked("chkuserwscashclose"))
        ' The bill header's outlet and counter, and the fee-marked consultation box, are settings of their own.
        Assert.Equal("Lab Outlet|OP Counter 2|Procedure Outlet|OP Counter 1", String.Join("|", {"txtprocorderoutlet", "txtconsultbillingcounter", "txtbillingoutlet", "txtbillingcounter"}.Select(AddressOf screen.Value)))
        Assert.True(screen.IsChecked("chkavoidfee"))
        Assert.False(screen.IsChecked("chkfeemarkconsultinvist"))
    End Sub

    <Fact>
    Public Sub SaveWritesTheAuditRow()
        screen.Open()
        ' A save with no changes posts the form exactly as it was opened.
        screen.Save()
        ' Each save writes exactly one audit row.
        Assert.Equal(1L, Screen.Scalar("SELECT count(*) FROM app_log"))
        ' The expected date comes from the test machine's clock, so this check assumes the site
        ' stamps the row on the same day.
        Assert.Equal("Op Parameter|OP|M|ADMIN|ADMIN|B1|" & Today.ToString("yyyy-MM-dd"), Screen.Scalar(
            "SELECT concat_ws('|', apc_type, apc_module, apc_action, us_code, created_us_code, apc_mhcode, to_char(apd_date, 'YYYY-MM-DD')) FROM app_log"))
    End Sub

    <Fact>
    Public Sub TheFirstSaveOfABranchInsertsItsRowAndTheNextUpdatesIt()
        ' With the branch's row gone, the next save has to create it.
        Screen.Execute("DELETE FROM op_parameter")
        screen.Open()
        ' With no stored row, the fee box opens empty.
        Assert.Equal("", screen.Value("txtregistrationfee"))
        Assert.Contains("ShowError('Info','Data saved successfully');", screen.Save("txtregistrationfee", "80", "hdnoutlet", "OU1"))
        Assert.Equal("80", Screen.Scalar("SELECT opn_regfee FROM op_parameter WHERE opc_mhcode = 'B1'"))
        screen.Open()
        Assert.Equal("OP Outlet", screen.Value("txtoutlet"))
        ' The second save leaves hdnoutlet as loaded, so the outlet stays OU1.
        Assert.Contains("ShowError('Info','Data saved successfully');", screen.Save("txtregistrationfee", "90"))
        ' One row after two saves shows that the second save updated the row and did not insert
        ' another.
        Assert.Equal(1L, Screen.Scalar("SELECT count(*) FROM op_parameter"))
        Assert.Equal("90", Screen.Scalar("SELECT opn_regfee FROM op_parameter WHERE opc_mhcode = 'B1'"))
        ' Each of the two saves was audited.
        Assert.Equal(2L, Screen.Scalar("SELECT count(*) FROM app_log"))
    End Sub

    <Fact>
    Public Sub PharmacyBillingWithoutAPharmacyCodeSavesNothing()
        screen.Open()
        ' Pharmacy billing is checked but the pharmacy code is empty, so the save is refused. The
        ' fee of 999 is there to show that nothing was written.
        Dim answer As String = screen.Save("chkpharmacybillfrconsole", "on", "hdnpharmacy", "", "txtregistrationfee", "999")
        ' The warning also switches to the third tab and puts the focus on the pharmacy box.
        Assert.Contains("ShowError('Warning','Please set Pharmacy in OP Surgery Setting');$('#hdntabid').val('third');Tabsetting();$('#txtpharmacy').focus();", answer)
        Assert.DoesNotContain("Data saved successfully", answer)
        ' Neither the parameter row nor an audit row is written.
        Assert.Equal("150", Screen.Scalar("SELECT opn_regfee FROM op_parameter"))
        Assert.Equal(0L, Screen.Scalar("SELECT count(*) FROM app_log"))
    End Sub

    <Fact>
    Public Sub AFailedSaveSaysSoAndIsLogged()
        screen.Open()
        ' The constraint makes the audit insert fail for branch B1. The save therefore fails
        ' partway through.
        Screen.Execute("ALTER TABLE app_log ADD CHECK (apc_mhcode <> 'B1')")
        ' The log length is taken before the save, so LogAfter returns only what this save adds.
        Dim logged As Long = Screen.LogLength()
        Assert.Contains("ShowError('Error','Data cannot be saved');", screen.Save("txtregistrationfee", "999"))
        ' The fee stays at 150, so the parameter update does not persist when the audit insert
        ' fails.
        Assert.Equal("150", Screen.Scalar("SELECT opn_regfee FROM op_parameter"))
        ' The number logged is the database's error code for the violated check.
        Assert.Contains("Method : SaveParamData , Exception: 23514", Screen.LogAfter(logged))
    End Sub

    <Fact>
    Public Sub AFailedLoadIsLoggedAndTheScreenStillOpens()
        ' Dropping the view makes LoadData fail when the page opens.
        Screen.Execute("DROP VIEW v_op_parameter")
        Dim logged As Long = Screen.LogLength()
        screen.Open()
        ' The page still renders after the failure, with its boxes left empty.
        Assert.Equal("", screen.Value("txtoutlet"))
        Assert.Contains("Method : LoadData , Exception: ", Screen.LogAfter(logged))
    End Sub
End Class
