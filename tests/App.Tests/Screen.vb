Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Npgsql

''' <summary>
''' The OP Parameter screen as a browser uses it, on the site that scripts/start.sh serves, and the
''' database behind it, reloaded from db/schema.sql and db/seed.sql for each test.
''' </summary>
Public Class Screen
    ''' <summary>
    ''' The site address can be overridden through the OPPARAM_URL environment variable.
    ''' </summary>
    Public Shared ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("OPPARAM_URL"), "http://127.0.0.1:8080")
    ''' <summary>The log file that the served site's LogFile setting names.</summary>
    Public Shared ReadOnly LogFile As String = If(Environment.GetEnvironmentVariable("OPPARAM_LOG"), "/srv/opparam/App_Data/logs/error.log")
    ''' <summary>
    ''' Tests read and reset this database directly, next to the site they drive.
    ''' </summary>
    Public Const ConnectionString As String = "Host=127.0.0.1;Port=5432;Database=opparam;Username=opparam;Password=opparam"

    ''' <summary>
    ''' The cookie container keeps the session cookie. One Screen therefore acts as one browser
    ''' session: Open and Save share a session and its branch, user and counter values.
    ''' </summary>
    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()})
    ''' <summary>The page's markup as last answered.</summary>
    Public Html As String
    ''' <summary>The values that the form posts, read from Html.</summary>
    Public ReadOnly Fields As New Dictionary(Of String, String)

    ''' <summary>
    ''' This walks up from the test binaries' folder until a folder contains db/schema.sql. The loop
    ''' has no other stop condition.
    ''' </summary>
    Public Shared Sub ResetDatabase()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(folder, "db", "schema.sql"))
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        ' The schema and seed scripts run as one batch on one connection, in that order.
        Execute(File.ReadAllText(Path.Combine(folder, "db", "schema.sql")) & File.ReadAllText(Path.Combine(folder, "db", "seed.sql")))
    End Sub

    Public Shared Sub Execute(ByVal sql As String)
        ' Execute discards the result, so it suits statements whose answer is not needed.
        Scalar(sql)
    End Sub

    Public Shared Function Scalar(ByVal sql As String) As Object
        ' Each call opens its own connection, so no state carries over between calls.
        Using connection As New NpgsqlConnection(ConnectionString)
            connection.Open()
            Return New NpgsqlCommand(sql, connection).ExecuteScalar()
        End Using
    End Function

    ''' <summary>What the log file holds past the given length.</summary>
    Public Shared Function LogAfter(ByVal length As Long) As String
        ' Length is a byte count but Substring counts characters. The two agree only while the log
        ' text before that point is single-byte.
        Return If(File.Exists(LogFile), File.ReadAllText(LogFile).Substring(CInt(length)), "")
    End Function

    Public Shared Function LogLength() As Long
        ' A missing log counts as length 0, so a log that a save creates is read in full.
        Return If(File.Exists(LogFile), New FileInfo(LogFile).Length, 0)
    End Function

    Public Function [Get](ByVal path As String) As String
        ' The call blocks on the result. GetStringAsync throws on a non-success status.
        Return client.GetStringAsync(BaseUrl & path).Result
    End Function

    Public Sub Open()
        ' A plain GET is not a postback, so the page fills its list and loads the stored values.
        Html = [Get]("/OP/ParameterSettings.aspx")
        Fields.Clear()
        ' This collects every named input as a browser would post it, including hidden state
        ' fields such as view state, which the postback in Save needs.
        For Each input As Match In Regex.Matches(Html, "<input([^>]*)>")
            Dim name As String = Attribute(input.Value, "name")
            If name Is Nothing Then Continue For
            If Attribute(input.Value, "type") = "checkbox" OrElse Attribute(input.Value, "type") = "radio" Then
                ' A checkbox or radio is posted only when checked, with its value, or "on" when it
                ' has no value.
                If input.Value.Contains("checked=""checked""") Then Fields(name) = If(Attribute(input.Value, "value"), "on")
            Else
                Fields(name) = If(Attribute(input.Value, "value"), "")
            End If
        Next
        ' A list posts its selected option's value, or the first option's value when none is
        ' marked. This relies on "selected" being rendered before "value".
        For Each list As Match In Regex.Matches(Html, "<select[^>]*name=""([^""]*)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            Dim selected As Match = Regex.Match(list.Groups(2).Value, "<option selected=""selected"" value=""([^""]*)""")
            If Not selected.Success Then selected = Regex.Match(list.Groups(2).Value, "<option[^>]* value=""([^""]*)""")
            Fields(list.Groups(1).Value) = selected.Groups(1).Value
        Next
    End Sub

    ''' <summary>The value a control shows: a text or hidden box's value, or the selected option of a list.</summary>
    Public Function Value(ByVal id As String) As String
        ' The id is inserted into the pattern unescaped, so it must be a plain control name.
        Dim input As Match = Regex.Match(Html, "<input[^>]* id=""" & id & """[^>]*>")
        If input.Success Then Return WebUtility.HtmlDecode(If(Attribute(input.Value, "value"), ""))
        Dim list As Match = Regex.Match(Html, "<select[^>]* id=""" & id & """[^>]*>(.*?)</select>", RegexOptions.Singleline)
        ' When the id names neither an input nor a list, this returns an empty string.
        Return Regex.Match(list.Groups(1).Value, "<option selected=""selected"" value=""([^""]*)""").Groups(1).Value
    End Function

    Public Function IsChecked(ByVal id As String) As Boolean
        ' This is false both for an unchecked box and for an id that is not on the page.
        Return Regex.Match(Html, "<input[^>]* id=""" & id & """[^>]*>").Value.Contains("checked=""checked""")
    End Function

    ''' <summary>Clicks Save as the browser does from inside UpdatePanel1 (a partial postback) and answers the delta.</summary>
    Public Function Save(ByVal ParamArray changes As String()) As String
        ' Save works on a copy, so Fields stays as opened and repeated saves all start from the
        ' same loaded state.
        Dim form As New Dictionary(Of String, String)(Fields)
        ' Changes are read in pairs, so an odd count indexes past the end.
        For i As Integer = 0 To changes.Length - 1 Step 2
            If changes(i + 1) Is Nothing Then form.Remove(changes(i)) Else form(changes(i)) = changes(i + 1)
        Next
        ' ScriptManager1 names the panel and the triggering control. Together with __ASYNCPOST and
        ' the header below, it makes the server answer a delta instead of a full page.
        form("ScriptManager1") = "UpdatePanel1|btnSave"
        form("__EVENTTARGET") = "btnSave"
        form("__ASYNCPOST") = "true"
        Dim request As New HttpRequestMessage(HttpMethod.Post, BaseUrl & "/OP/ParameterSettings.aspx") With {.Content = New FormUrlEncodedContent(form)}
        request.Headers.Add("X-MicrosoftAjax", "Delta=true")
        ' The status is not checked, so an error page's body is returned like any other.
        Return client.SendAsync(request).Result.Content.ReadAsStringAsync().Result
    End Function

    Private Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        ' The leading space keeps "name" from matching inside a longer attribute name. Only the
        ' first occurrence is used.
        Dim found As Match = Regex.Match(tag, " " & name & "=""([^""]*)""")
        Return If(found.Success, found.Groups(1).Value, Nothing)
    End Function
End Class
