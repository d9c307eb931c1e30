Imports System.Configuration
Imports System.Reflection
Imports Npgsql

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' Registration data of the OP screens, on PostgreSQL (connection string "CAS"). The OP
    ''' parameters of a branch live in op_parameter, those of a counter in mst_counter, the card
    ''' expiry setting in hospital and the user-wise cash close in mst_branch.
    ''' </summary>
    Public Class RegistrationBLL

        ''' <summary>OpParamDto members stored under another column name.</summary>
        Private Shared ReadOnly RenamedColumns As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"AdvanceRefundWithRequest", "mhc_advancerefundreq"}, {"NationalIdFormat", "opc_nationalidformat"},
            {"MobileNumberFormat", "opc_mobilenoformat"}, {"opvisitclosedays", "opn_visitclosedays"}}
        ''' <summary>OpParamDto members that belong to the session's counter.</summary>
        Private Shared ReadOnly CounterColumns As String() = {"CNC_CASHTYPE", "CNC_CREDITTYPE", "CNC_COMPLITYPE", "CNC_OPCREDITTYPE", "OPC_PHOUTLET", "OPC_PHCOUNTER", "OPC_PHBILLADD", "bl_code"}
        ''' <summary>OpParamDto members that op_parameter does not hold: PDC_DESC is the description of opc_obproccode.</summary>
        Private Shared ReadOnly OtherColumns As String() = {"PDC_DESC", "hoc_creditcardexpdt", "MHC_USERWISECASHCLOSE"}

        ''' <summary>The help lists of the OP parameter screen: table, code and description columns, and the branch column of those that belong to a branch.</summary>
        Private Shared ReadOnly HelpLists As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase) From {
            {"txtoutlet", {"mst_outlet", "ouc_code", "ouc_desc", "ouc_mhcode"}},
            {"txtprocorderoutlet", {"mst_billoutlet", "bcc_code", "bcc_desc", "bcc_mhcode"}},
            {"txtconsultbillingcounter", {"mst_counter", "cnc_code", "cnc_desc", "cnc_mhcode"}},
            {"procedure", {"mst_procedure", "pdc_code", "pdc_desc", "pdc_mhcode"}},
            {"txtpharmacyoutlet", {"mst_pharmacy", "phc_code", "phc_name", "phc_mhcode"}},
            {"txtpharmacycounter", {"mst_pharmacycounter", "pcc_code", "pcc_desc", "pcc_mhcode"}},
            {"txtbillserial", {"mst_billserial", "blc_code", "blc_desc", "blc_mhcode"}},
            {"scheme", {"mst_scheme", "scc_code", "scc_desc", Nothing}},
            {"creditcompany", {"mst_creditcompany", "crc_code", "crc_desc", Nothing}},
            {"patienttype", {"mst_patienttype", "pt_code", "ptc_desc", Nothing}},
            {"nationality", {"mst_nationality", "nac_code", "nac_desc", Nothing}}}

        ''' <summary>The entries of a help list whose description holds the search word, of the given branch where the list belongs to one.</summary>
        Public Function GetHelpList(ByVal listName As String, ByVal mhCode As String, ByVal search As String) As DataTable
            Dim list As String() = Nothing
            ' A Nothing or unknown list name returns an empty table with no columns, and no query
            ' runs. The dictionary's comparer ignores case, so "TXTOUTLET" finds the outlet list
            ' just as "txtoutlet" does.
            If listName Is Nothing OrElse Not HelpLists.TryGetValue(listName, list) Then Return New DataTable()
            ' Table and column names come only from the fixed HelpLists entry, while the typed
            ' word and the branch are bound as @p0 and @p1. Wrapping @p0 in '%' gives a
            ' case-insensitive substring match. A Nothing search becomes "", which matches every
            ' non-null description, and a typed % or _ acts as an ILIKE wildcard. Example:
            ' "txtoutlet", "B1", "card" gives SELECT ouc_code, ouc_desc FROM mst_outlet WHERE
            ' ouc_desc ILIKE '%' || @p0 || '%' AND ouc_mhcode = @p1 ORDER BY ouc_desc. For lists
            ' with no branch column, mhCode is passed but the SQL has no @p1.
            Return Fill("SELECT " & list(1) & ", " & list(2) & " FROM " & list(0) & " WHERE " & list(2) & " ILIKE '%' || @p0 || '%'" &
                If(list(3) Is Nothing, "", " AND " & list(3) & " = @p1") & " ORDER BY " & list(2), If(search, ""), mhCode)
        End Function

        Public Function Getpatienttype(ByVal search As String) As DataTable
            ' Unlike GetHelpList, this matches only descriptions that start with the word. The
            ' quoted aliases make the result columns PT_CODE and PTC_DESC in upper case.
            Return Fill("SELECT pt_code AS ""PT_CODE"", ptc_desc AS ""PTC_DESC"" FROM mst_patienttype WHERE ptc_desc ILIKE @p0 || '%' ORDER BY ptc_desc", search)
        End Function

        ''' <summary>The branch's OP parameters with the descriptions of the codes they hold.</summary>
        Public Function GetParamData(ByVal mhCode As String) As DataTable
            ' Returns every view row of the branch. LoadData reads only the first one.
            Return Fill("SELECT * FROM v_op_parameter WHERE opc_mhcode = @p0", mhCode)
        End Function

        ''' <summary>The counter's OP parameters with the names of its pharmacy outlet, pharmacy counter and bill serial.</summary>
        Public Function GetParamDataSub(ByVal mhCode As Object, ByVal counter As Object) As DataTable
            ' The LEFT JOINs keep the counter row when its pharmacy outlet, pharmacy counter or
            ' bill serial code has no match. The joined name then comes back null. The result
            ' holds every mst_counter column plus those three names.
            Return Fill("SELECT c.*, ph.phc_name, pc.pcc_desc, bl.blc_desc FROM mst_counter c" &
                " LEFT JOIN mst_pharmacy ph ON ph.phc_code = c.opc_phoutlet LEFT JOIN mst_pharmacycounter pc ON pc.pcc_code = c.opc_phcounter" &
                " LEFT JOIN mst_billserial bl ON bl.blc_code = c.bl_code WHERE c.cnc_mhcode = @p0 AND c.cnc_code = @p1", mhCode, counter)
        End Function

        Public Function GetUserCashClose() As DataTable
            ' Reads the card-expiry flag from every row of hospital with no filter, and the caller
            ' uses the first row. Save writes that same column on every hospital row.
            Return Fill("SELECT hoc_creditcardexpdt FROM hospital")
        End Function

        Public Function GetUserCashCloseMultiHospital(ByVal mhCode As Object) As DataTable
            ' The column comes back named in lower case, mhc_userwisecashclose.
            Return Fill("SELECT mhc_userwisecashclose FROM mst_branch WHERE mhc_code = @p0", mhCode)
        End Function

        ''' <summary>The first save of a branch's OP parameters (the branch is the audit row's apc_mhcode).</summary>
        Public Function GenerateParamData(ByVal param As OpParamDto, ByVal log As ApplogDto) As Boolean
            ' insert = True: a new op_parameter row is keyed by the audit row's branch. Everything
            ' else matches SaveParamData.
            Return Save(param, log, True)
        End Function

        ''' <summary>Saves a branch's OP parameters over its stored row (the branch is the audit row's apc_mhcode).</summary>
        Public Function SaveParamData(ByVal param As OpParamDto, ByVal log As ApplogDto) As Boolean
            ' insert = False: the branch's op_parameter row is updated. If no such row exists, the
            ' UPDATE touches nothing and the method still returns True.
            Return Save(param, log, False)
        End Function

        ''' <summary>
        ''' Maps OpParamDto onto columns by reflection. In one transaction it then writes
        ''' op_parameter, the session counter's mst_counter row, hospital, mst_branch and one
        ''' app_log row, in that order. Any exception is logged to the file and turned into False,
        ''' and none is rethrown.
        ''' </summary>
        Private Function Save(ByVal param As OpParamDto, ByVal log As ApplogDto, ByVal insert As Boolean) As Boolean
            ' The Keys and Values of one Dictionary enumerate in matching order. That is what
            ' pairs each column with its @p number in the statements below.
            Dim branchValues As New Dictionary(Of String, Object)
            Dim counterValues As New Dictionary(Of String, Object)
            For Each member As PropertyInfo In GetType(OpParamDto).GetProperties()
                Dim value As Object = member.GetValue(param)
                ' Date.MinValue marks an unset date. It becomes Nothing and is then bound as NULL.
                If TypeOf value Is Date AndAlso CDate(value) = Date.MinValue Then value = Nothing
                ' Array Contains compares ordinally and case-sensitively, unlike the two
                ' dictionaries. A property name must match the CounterColumns spelling exactly to
                ' go to mst_counter.
                If CounterColumns.Contains(member.Name) Then
                    counterValues(member.Name) = value
                ElseIf Not OtherColumns.Contains(member.Name) Then
                    ' Example: AdvanceRefundWithRequest is stored as mhc_advancerefundreq. A name
                    ' not in RenamedColumns is used as it stands.
                    branchValues(If(RenamedColumns.ContainsKey(member.Name), RenamedColumns(member.Name), member.Name)) = value
                End If
            Next
            ' This is read before the Try, so a missing HttpContext throws to the caller instead
            ' of being logged. A missing session value binds NULL, cnc_code = NULL matches no row,
            ' and the counter columns stay unchanged without any error.
            Dim counter As Object = HttpContext.Current.Session("OpCounter")
            Try
                ' Using disposes the transaction before the connection. If Commit was not reached,
                ' that dispose rolls back every statement below.
                Using connection As NpgsqlConnection = Open(), transaction As NpgsqlTransaction = connection.BeginTransaction()
                    If insert Then
                        ' The branch key is added last, so it is the last column and takes the
                        ' highest parameter number.
                        branchValues("opc_mhcode") = log.apc_mhcode
                        ' Example with keys a, b, opc_mhcode: INSERT INTO op_parameter (a, b,
                        ' opc_mhcode) VALUES (@p0, @p1, @p2).
                        Execute(connection, "INSERT INTO op_parameter (" & String.Join(", ", branchValues.Keys) & ") VALUES (" &
                            String.Join(", ", Enumerable.Range(0, branchValues.Count).Select(Function(i) "@p" & i)) & ")", branchValues.Values.ToArray())
                    Else
                        ' The n branch columns take @p0 to @p(n-1), and the branch key, appended
                        ' after them, is @pn. Example with a and b: SET a = @p0, b = @p1 WHERE
                        ' opc_mhcode = @p2.
                        Execute(connection, "UPDATE op_parameter SET " & Assignments(branchValues.Keys) & " WHERE opc_mhcode = @p" & branchValues.Count,
                            branchValues.Values.Concat({log.apc_mhcode}).ToArray())
                    End If
                    ' Same numbering: with n counter columns the branch is @pn and the counter
                    ' code is @p(n+1). With three columns they are @p3 and @p4.
                    Execute(connection, "UPDATE mst_counter SET " & Assignments(counterValues.Keys) & " WHERE cnc_mhcode = @p" & counterValues.Count &
                        " AND cnc_code = @p" & counterValues.Count + 1, counterValues.Values.Concat({log.apc_mhcode, counter}).ToArray())
                    ' There is no WHERE clause, so every hospital row gets the same card-expiry
                    ' value.
                    Execute(connection, "UPDATE hospital SET hoc_creditcardexpdt = @p0", param.hoc_creditcardexpdt)
                    Execute(connection, "UPDATE mst_branch SET mhc_userwisecashclose = @p0 WHERE mhc_code = @p1", param.MHC_USERWISECASHCLOSE, log.apc_mhcode)
                    ' The audit row is inserted inside the same transaction, so it is kept only
                    ' when all the parameter writes are.
                    Execute(connection, "INSERT INTO app_log (apc_type, apc_module, apc_action, apd_date, us_code, created_us_code, apc_mhcode)" &
                        " VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", log.APC_TYPE, log.APC_MODULE, log.APC_ACTION, log.APD_DATE, log.US_CODE, log.CREATED_US_CODE, log.apc_mhcode)
                    transaction.Commit()
                End Using
                ' True means the transaction committed, not that any row changed.
                Return True
            Catch ex As Exception
                Dim genFun As New GenFunction
                ' The screen argument is empty, and the user code comes from the audit row.
                genFun.AddToLogFile("Method : " & If(insert, "GenerateParamData", "SaveParamData") & " , Exception: " & ex.Message, ex, log.US_CODE, "")
                Return False
            End Try
        End Function

        Private Shared Function Assignments(ByVal columns As IEnumerable(Of String)) As String
            ' Uses the indexed Select overload: {"x", "y"} becomes "x = @p0, y = @p1".
            Return String.Join(", ", columns.Select(Function(column, i) column & " = @p" & i))
        End Function

        Private Shared Function Open() As NpgsqlConnection
            ' The caller owns the open connection and must dispose it.
            Dim connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("CAS").ConnectionString)
            connection.Open()
            Return connection
        End Function

        Private Shared Function Command(ByVal connection As NpgsqlConnection, ByVal sql As String, ByVal values As Object()) As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                ' Values bind by position to p0, p1 and so on. Nothing becomes DBNull, and
                ' AddWithValue takes the database type from the value's .NET type.
                cmd.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' An Object() argument, such as branchValues.Values.ToArray(), is taken as the whole
        ''' ParamArray, not as a single value.
        ''' </summary>
        Private Shared Sub Execute(ByVal connection As NpgsqlConnection, ByVal sql As String, ByVal ParamArray values As Object())
            Command(connection, sql, values).ExecuteNonQuery()
        End Sub

        Private Shared Function Fill(ByVal sql As String, ByVal ParamArray values As Object()) As DataTable
            Dim table As New DataTable()
            Using connection As NpgsqlConnection = Open()
                ' Load reads every row before the connection is disposed, so the returned table
                ' does not depend on it. Its column names are those the query returns.
                table.Load(Command(connection, sql, values).ExecuteReader())
            End Using
            Return table
        End Function

    End Class

End Namespace
