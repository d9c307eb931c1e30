Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>The help lookups: ParameterAjaxRequest.aspx and the cases of the head's lookup script.</summary>
<Collection("Site")>
Public Class LookupTests
    Private ReadOnly screen As New Screen()

    Public Sub New()
        ' xUnit builds a new instance of the class for each Fact, so every test starts from
        ' freshly reloaded schema and seed data.
        Screen.ResetDatabase()
    End Sub

    <Fact>
    Public Sub ALookupListsTheMatchingEntriesOfTheBranch()
        ' Each match comes back as one "code|description" line ending in a line feed, filtered to
        ' the MhCode branch. The search word matches regardless of case: "outlet" finds "OP
        ' Outlet" and "PHARM" finds "North Pharmacy". The scheme lookup is sent without a branch.
        Assert.Equal("OU2|Casualty Outlet" & vbLf & "OU1|OP Outlet" & vbLf, screen.Get("/OP/ParameterAjaxRequest.aspx?ReqType=txtoutlet&MhCode=B1&searchval=outlet"))
        Assert.Equal("PH3|North Pharmacy" & vbLf, screen.Get("/OP/ParameterAjaxRequest.aspx?ReqType=txtpharmacyoutlet&MhCode=B2&searchval=PHARM"))
        Assert.Equal("SC1|Foreigner Scheme" & vbLf, screen.Get("/OP/ParameterAjaxRequest.aspx?ReqType=scheme&searchval=foreign"))
    End Sub

    <Fact>
    Public Sub AWordThatMatchesNothingListsNothing()
        ' A search with no hits answers an empty body, not a blank line.
        Assert.Equal("", screen.Get("/OP/ParameterAjaxRequest.aspx?ReqType=procedure&MhCode=B1&searchval=NORTH"))
    End Sub

    <Fact>
    Public Sub EveryHelpBoxHasALookupWithTheSessionBranch()
        screen.Open()
        ' The page writes the session's branch into its lookup script as a quoted literal, once
        ' for each of the 14 help boxes.
        Assert.Equal(14, Regex.Matches(screen.Html, "MhCode="" \+ 'B1' \+ ""&searchval=").Count)
        ' A help box is a text box followed directly by a hidden hdn or hid box. Each one needs a
        ' case with its text-box name in the lookup script.
        For Each box As Match In Regex.Matches(screen.Html, "<input name=""(txt\w+)""[^>]*>\s*<input name=""(hdn|hid)\w+"" [^>]*type=""hidden""")
            Assert.Contains("case """ & box.Groups(1).Value & """:", screen.Html)
        Next
    End Sub

    <Fact>
    Public Sub APickedCodeIsSavedAndShownAgain()
        screen.Open()
        ' Only the hidden code boxes are posted. On reopening, each text box shows the description
        ' found for its code: P12 shows "SURGEON FEE".
        screen.Save("hdnpharmacy", "P12", "hdnforiegnerscheme", "SC3")
        screen.Open()
        Assert.Equal("SURGEON FEE", screen.Value("txtpharmacy"))
        Assert.Equal("General Scheme", screen.Value("txtforiegnerscheme"))
    End Sub
End Class
