''' <summary>
''' Tests the appointment details page end to end over HTTP. Each test puts machines and bookings
''' straight into the database through Site, gets a client with its own session, and requests the
''' page with Equipment, FromDate and ToDate in day/month/year and a Type. The rows are then read
''' back from the returned HTML. Every test uses fresh machine codes, so bookings from other tests
''' or earlier runs cannot show up in its grid.
''' </summary>
Public Class AppointmentDetailsTests

    <Fact>
    Public Sub ListsTheMachinesAppointmentsOfEachType()
        Dim machine As String = Site.NewMachine()
        Dim other As String = Site.NewMachine()
        Site.Book(machine, "P1", "Confirmed", #3/1/2026#, "N", "Y")
        Site.Book(machine, "P2", "Unconfirmed", #3/10/2026#, "N", "N")
        Site.Book(machine, "P3", "Cancelled", #3/15/2026#, "Y", "Y")
        Site.Book(machine, Nothing, "NotRegistered", #3/31/2026#, "N", "N")
        Site.Book(machine, "P5", "OutsideRange", #4/1/2026#, "N", "Y")
        Site.Book(other, "P6", "OtherMachine", #3/5/2026#, "N", "Y")
        Dim http As HttpClient = Site.Client("U1")
        ' APP keeps every booking that is not cancelled, TOT keeps every booking in range, NEW
        ' keeps the one with no patient number, CON keeps the confirmed one that is not cancelled,
        ' and CAN keeps the cancelled one; OutsideRange (1 April) and OtherMachine match no type.
        Dim expected As New Dictionary(Of String, String()) From {
            {"APP", {"Confirmed", "Unconfirmed", "NotRegistered"}},
            {"TOT", {"Confirmed", "Unconfirmed", "Cancelled", "NotRegistered"}},
            {"NEW", {"NotRegistered"}},
            {"CON", {"Confirmed"}},
            {"CAN", {"Cancelled"}}}

        For Each type As String In expected.Keys
            Dim rows = Site.Rows(Site.Page(http, "Equipment=" & machine & "&FromDate=01/03/2026&ToDate=31/03/2026&Type=" & type))
            Assert.Equal(expected(type), rows.Select(Function(r) r(2)).ToArray())
            If type = "TOT" Then
                ' The first row is numbered 1, its times come from Book's 9.5 and 13.5 hours after
                ' midnight, and its date is shown as day/month/year.
                Assert.Equal({"1", "P1", "Confirmed", "Machine " & machine, "01/03/2026", "09:30 AM", "01:30 PM", "Remarks of Confirmed"}, rows(0))
                Assert.Equal({"2", "3", "4"}, rows.Skip(1).Select(Function(r) r(0)).ToArray())
            End If
        Next
    End Sub

    <Fact>
    Public Sub SendsAUserWithoutSessionToTheErrorForm()
        ' No sign-in and an empty UserCode must both count as having no session.
        For Each http As HttpClient In {Site.Client(Nothing), Site.Client("")}
            Dim response = http.GetAsync("/Dialysis/AppointmentDetails.aspx?Equipment=X&FromDate=01/03/2026&ToDate=31/03/2026&Type=TOT").Result
            ' The client follows the redirect, so the final request path shows where the response
            ' ended up.
            Assert.Equal("/Dialysis/ErrorForm.aspx", response.RequestMessage.RequestUri.AbsolutePath)
            Assert.Equal("Session Expired.", response.Content.ReadAsStringAsync().Result)
        Next
    End Sub

    <Fact>
    Public Sub RejectsDatesNotInDayMonthYear()
        Dim http As HttpClient = Site.Client("U1")
        Dim html As String = Site.Page(http, "Equipment=X&FromDate=2026-03-01&ToDate=31/03/2026&Type=TOT")
        Assert.StartsWith("Invalid From Date.", html)
        Assert.Empty(Site.Rows(html))
        ' 31 February does not exist, so the exact parse fails on the To Date.
        html = Site.Page(http, "Equipment=X&FromDate=01/03/2026&ToDate=31/02/2026&Type=TOT")
        Assert.StartsWith("Invalid To Date.", html)
    End Sub

    <Fact>
    Public Sub ShowsAnEmptyGridWhereNoAppointmentMatches()
        Dim machine As String = Site.NewMachine()
        Site.Book(machine, "P1", "Booked", #3/1/2026#, "N", "Y")
        Dim http As HttpClient = Site.Client("U1")
        ' A type with no match, a month with no booking and an unknown type must each still render
        ' the grid, only with no rows.
        For Each query As String In {"FromDate=01/03/2026&ToDate=31/03/2026&Type=CAN",
                                     "FromDate=01/04/2026&ToDate=30/04/2026&Type=TOT",
                                     "FromDate=01/03/2026&ToDate=31/03/2026&Type=XYZ"}
            Dim html As String = Site.Page(http, "Equipment=" & machine & "&" & query)
            Assert.Contains("id=""Grouplist""", html)
            Assert.Empty(Site.Rows(html))
            Assert.DoesNotContain("Failed to Retrieve", html)
        Next
    End Sub

End Class
