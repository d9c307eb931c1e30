Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>The screen's view as a browser gets it: labels beside their controls, tabs, and the scripts that the code calls.</summary>
<Collection("Site")>
Public Class ViewTests
    Private ReadOnly screen As New Screen()

    Public Sub New()
        ' These tests check markup structure only, so they open the page without reloading the
        ' database.
        screen.Open()
    End Sub

    <Fact>
    Public Sub EachLabelStandsBesideItsControl()
        ' Each match is a label's for-id and text, then everything up to the next label or the end
        ' of the row. Labels right after a self-closing tag are skipped.
        Dim labels As MatchCollection = Regex.Matches(screen.Html, "(?<!/>)<label for=""(\w+)"">([^<]*)</label>(.*?)(?=<label |</tr>)", RegexOptions.Singleline)
        ' Requiring more than 100 matches guards against the pattern quietly matching nothing.
        Assert.True(labels.Count > 100)
        For Each label As Match In labels
            Assert.True(label.Groups(3).Value.Contains(" id=""" & label.Groups(1).Value & """"), "no control beside the label of " & label.Groups(1).Value)
        Next
        Assert.Contains("<label for=""txtregistrationfee"">Registration Fee</label>", screen.Html)
        ' Only Cash has a label element. "Credit" is plain text between the two boxes.
        Assert.Matches("<label for=""chkcash"">Cash</label><input[^>]* id=""chkcash""[^>]*>\s*Credit\s*<input[^>]* id=""chkcredit""", screen.Html)
    End Sub

    <Fact>
    Public Sub TheTabsHoldTheirControlsAndSwitchThroughTabsetting()
        Dim tabs As String() = Regex.Matches(screen.Html, "<div[^>]* id=""(tab_\d_contents)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
        ' Exactly four tab containers must appear, in this order.
        Assert.Equal({"tab_1_contents", "tab_2_contents", "tab_3_contents", "tab_4_contents"}, tabs)
        ' The pharmacy box must sit inside the third tab: after its start and before the fourth
        ' tab's start.
        Assert.True(screen.Html.IndexOf("id=""tab_3_contents""") < screen.Html.IndexOf("id=""txtpharmacy""") AndAlso
            screen.Html.IndexOf("id=""txtpharmacy""") < screen.Html.IndexOf("id=""tab_4_contents"""))
        ' The tab link makes the same hdntabid-then-Tabsetting call as the pharmacy warning
        ' script.
        Assert.Contains("onclick=""$('#hdntabid').val('third');Tabsetting();"">OP Surgery Setting</a>", screen.Html)
    End Sub

    <Fact>
    Public Sub TheScriptsThatTheCodeCallsAreOnThePage()
        ' The scripts that the server sends back call these functions, so the page must define
        ' them.
        For Each name As String In {"ShowError(type, message)", "Tabsetting()", "NumbersOnly(e)", "pageLoad()"}
            Assert.Contains("function " & name, screen.Html)
        Next
        Assert.Contains("<script type=""text/javascript"" src=""../Scripts/jquery-1.10.2.min.js""></script>", screen.Html)
        Assert.Contains("jQuery v1.10.2", screen.Get("/Scripts/jquery-1.10.2.min.js"))
        ' The Save button is rendered as type="button", so clicking it does not submit the form
        ' natively.
        Assert.Matches("<button [^>]*\btype=""button""[^>]*>\s*Save \[Alt\+S\]", screen.Html)
    End Sub
End Class
