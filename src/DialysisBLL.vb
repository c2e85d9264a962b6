Namespace Cylaza.Mediware.CAS.Domain

    Public Class DialysisBLL

        ' The bookings of one machine whose booked date lies from FromDate to ToDate, both days included.
        Public Function GetAppointmentForMachine(ByVal MachCode As String, ByVal FromDate As Date, ByVal ToDate As Date) As DataTable
            ' Inner joins drop any slot without a matching booking or equipment row, and a booking
            ' with several slots in the range gives one row per slot, ordered by booked date and
            ' then start time.
            Const sSql As String = "SELECT C.PT_NO, C.DBC_PTNAME, E.EQ_NAME, D.DBD_BOOKDATE, D.DBD_BOOKFRMTIME, D.DBD_BOOKTOTIME," &
                " C.DBC_REMARKS, C.DBC_BOOKCANCEL, C.DBC_CONFIRM" &
                " FROM DIALYSIS_BOOKING C JOIN DIALYSIS_BOOKING_SLOT D ON D.DBD_DBCID = C.DBC_ID" &
                " JOIN EQUIPMENT E ON E.EQ_CODE = D.DBD_EQCODE" &
                " WHERE D.DBD_EQCODE = @MachCode AND D.DBD_BOOKDATE BETWEEN @FromDate AND @ToDate" &
                " ORDER BY D.DBD_BOOKDATE, D.DBD_BOOKFRMTIME"
            Dim dt As New DataTable
            ' The connection string named Dialysis comes from configuration; Fill opens the closed
            ' connection itself, and the Using block disposes it even when the query fails.
            Using con As New MySqlConnection(ConfigurationManager.ConnectionStrings("Dialysis").ConnectionString)
                Dim cmd As New MySqlCommand(sSql, con)
                cmd.Parameters.AddWithValue("@MachCode", MachCode)
                ' .Date removes any time of day, so both bounds are passed as midnight.
                cmd.Parameters.AddWithValue("@FromDate", FromDate.Date)
                cmd.Parameters.AddWithValue("@ToDate", ToDate.Date)
                Dim da As New MySqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
            Return dt
        End Function

    End Class

End Namespace
