' Reaches the site as start.sh runs it, and puts bookings into its database.
Public Class Site
    Public Const Url As String = "http://127.0.0.1:8080"
    Public Const Db As String = "Server=localhost;Database=dialysis;User ID=dialysis;Password=dialysis"

    ' A client with its own session cookie; signed in through the stand-in when a UserCode is given.
    Public Shared Function Client(ByVal userCode As String) As HttpClient
        Dim http As New HttpClient With {.BaseAddress = New Uri(Url)}
        ' Sign-in goes through the same client, whose default handler keeps the session cookie for
        ' later requests; Nothing skips sign-in and leaves the client without a session.
        If userCode IsNot Nothing Then http.GetStringAsync("/SignIn.ashx?UserCode=" & userCode).Wait()
        Return http
    End Function

    Public Shared Function Page(ByVal http As HttpClient, ByVal query As String) As String
        ' Blocks until the page arrives; a status other than success throws instead of returning
        ' the body.
        Return http.GetStringAsync("/Dialysis/AppointmentDetails.aspx?" & query).Result
    End Function

    ' The cells of each data row of the grid.
    Public Shared Function Rows(ByVal html As String) As List(Of String())
        Dim result As New List(Of String())
        ' Only rows classed grdItemStyle or grdAltItemStyle together with DocRow count, so header
        ' rows are skipped; Singleline lets a row span lines, and the lazy match ends at the row's
        ' first closing tag.
        For Each row As Match In Regex.Matches(html, "<tr class=""grd(Alt)?ItemStyle DocRow"">(.*?)</tr>", RegexOptions.Singleline)
            ' Each cell's inner text is trimmed, but any markup inside the cell stays.
            result.Add(Regex.Matches(row.Groups(2).Value, "<td[^>]*>(.*?)</td>", RegexOptions.Singleline).
                Cast(Of Match).Select(Function(c) c.Groups(1).Value.Trim()).ToArray())
        Next
        Return result
    End Function

    ' A new machine code, unique to this run.
    Public Shared Function NewMachine() As String
        ' T followed by the first 12 hex digits of a new GUID, 13 characters in all.
        Dim code As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Execute("INSERT INTO EQUIPMENT (EQ_CODE, EQ_NAME) VALUES (@p0, @p1)", code, "Machine " & code)
        Return code
    End Function

    Public Shared Sub Book(ByVal eqCode As String, ByVal ptNo As String, ByVal name As String, ByVal day As Date,
                           ByVal cancel As String, ByVal confirm As String)
        ' Both inserts run as one command on one connection, so LAST_INSERT_ID() links the slot to
        ' the booking just added; the slot runs from 09:30 to 13:30 on the given day, and the name
        ' also builds the remarks.
        Execute("INSERT INTO DIALYSIS_BOOKING (PT_NO, DBC_PTNAME, DBC_REMARKS, DBC_BOOKCANCEL, DBC_CONFIRM) VALUES (@p0, @p1, @p2, @p3, @p4);" &
                " INSERT INTO DIALYSIS_BOOKING_SLOT (DBD_DBCID, DBD_EQCODE, DBD_BOOKDATE, DBD_BOOKFRMTIME, DBD_BOOKTOTIME)" &
                " VALUES (LAST_INSERT_ID(), @p5, @p6, @p7, @p8)",
                ptNo, name, "Remarks of " & name, cancel, confirm, eqCode, day, day.AddHours(9.5), day.AddHours(13.5))
    End Sub

    Private Shared Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con As New MySqlConnection(Db)
            con.Open()
            Dim cmd As New MySqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                ' Each value binds by its position to @p0, @p1 and so on in the SQL.
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
