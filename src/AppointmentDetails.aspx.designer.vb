Partial Class Radiology_AppointmentDetails
    Implements System.Web.SessionState.IRequiresSessionState

    '''<summary>
    '''grdApp control.
    '''</summary>
    Protected WithEvents grdApp As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''divScheduleEdit control.
    '''</summary>
    Protected WithEvents divScheduleEdit As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''form1 control.
    '''</summary>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Context.ApplicationInstance, Global.ASP.global_asax)
        End Get
    End Property
End Class
