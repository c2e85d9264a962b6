Imports System.Data


Partial Public Class Radiology_AppointmentDetails
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A missing session value has length 0. Redirect ends the response, so nothing below runs.
        If Len(Session("UserCode")) <= 0 Then
            Response.Redirect("ErrorForm.aspx?Message=Session Expired.")
        End If
        If IsPostBack = False Then
            ' The four query-string values pass through unchanged: Equipment goes to the data
            ' call, FromDate and ToDate are parsed as dates, and Type picks the filter below. On a
            ' postback nothing is rebound here.
            FillAppointments(Request("Equipment"), Request("FromDate"), Request("ToDate"), Request("Type"))
        End If
    End Sub


    Private Sub FillAppointments(ByVal MachCode As String, ByVal sFromDate As String, ByVal sTodate As String, ByVal sType As String)
        Dim objDial As New Cylaza.Mediware.CAS.Domain.DialysisBLL
        Dim dt As New DataTable
        Dim objGen As New GenFunction
        Dim dtFrom, dtTo As Date
        Try
            ' Dates must be dd/MM/yyyy; if either fails, a message is written and nothing is
            ' bound.
            If Not objGen.ConvertToDate(sFromDate, dtFrom, "dd/MM/yyyy") Then
                Response.Write("Invalid From Date.")
                Exit Sub
            End If
            If Not objGen.ConvertToDate(sTodate, dtTo, "dd/MM/yyyy") Then
                Response.Write("Invalid To Date.")
                Exit Sub
            End If

            ' Every filter below reads this one table for the machine and date range, so the
            ' counts always agree with "TOT".
            dt = objDial.GetAppointmentForMachine(MachCode, dtFrom, dtTo)

            ' An unrecognised type sets no data source, so the grid binds empty.
            Select Case sType
                Case "APP"
                    ' For flags N, N and Y, "APP" shows two rows. A null DBC_BOOKCANCEL fails the
                    ' equality test and is hidden.
                    grdApp.DataSource = New DataView(dt, "[DBC_BOOKCANCEL]='N'", "", DataViewRowState.CurrentRows)
                Case "TOT"
                    grdApp.DataSource = dt.DefaultView
                Case "NEW"
                    ' These rows pass the "APP" test too, so "NEW" is always a subset of "APP".
                    grdApp.DataSource = New DataView(dt, "[PT_NO] is null and [DBC_BOOKCANCEL]='N'", "", DataViewRowState.CurrentRows)
                Case "CON"
                    grdApp.DataSource = New DataView(dt, "[DBC_CONFIRM]='Y' and [DBC_BOOKCANCEL]='N'", "", DataViewRowState.CurrentRows)
                Case "CAN"
                    ' Rows whose flag is neither Y nor N appear only under "TOT".
                    grdApp.DataSource = New DataView(dt, "[DBC_BOOKCANCEL]='Y'", "", DataViewRowState.CurrentRows)
            End Select

            grdApp.DataBind()
        Catch ex As Exception
            ' Any failure, including one from the data call, writes only this message and drops
            ' the exception detail.
            Response.Write("Failed to Retrieve Dialysis Appointments.")
        End Try
    End Sub

End Class
