Imports System.Configuration
Imports System.Globalization
Imports System.IO

Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>General helpers of the screens: dates, client scripts and the error log.</summary>
    Public Class GenFunction

        ''' <summary>Reads text in the given date format into result. Text that does not fit leaves result as it was.</summary>
        Public Function ConvertToDate(ByVal text As String, ByRef result As Date, ByVal format As String) As Boolean
            Dim value As Date
            If Date.TryParseExact(text, format, CultureInfo.InvariantCulture, DateTimeStyles.None, value) Then
                result = value
                Return True
            End If
            Return False
        End Function

        ''' <summary>Writes a date value in the given format.</summary>
        Public Function GetDateString(ByVal value As Object, ByVal format As String) As String
            Return CDate(value).ToString(format, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Runs script in the browser once the page (or the UpdatePanel's partial postback) has
        ''' loaded. inTags tells that the script already holds its own script tags.
        ''' </summary>
        Public Sub RunScript(ByVal page As Page, ByVal script As String, ByVal inTags As Boolean)
            ScriptManager.RegisterStartupScript(page, page.GetType(), "RunScript", script, Not inTags)
        End Sub

        ''' <summary>
        ''' Appends the message and the exception to the log file that the LogFile setting names
        ''' (a path under the site when it starts with ~).
        ''' </summary>
        Public Sub AddToLogFile(ByVal message As String, ByVal ex As Exception, ByVal userCode As String, ByVal screen As String)
            Dim path As String = ConfigurationManager.AppSettings("LogFile")
            If path.StartsWith("~") Then path = HttpContext.Current.Server.MapPath(path)
            Directory.CreateDirectory(System.IO.Path.GetDirectoryName(path))
            File.AppendAllText(path, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & userCode & " " & screen & " " & message & Environment.NewLine & If(ex Is Nothing, "", ex.ToString() & Environment.NewLine))
        End Sub

    End Class

End Namespace
