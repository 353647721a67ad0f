Option Strict Off
Option Explicit On

Namespace com.one_sms.www

    '''<summary>
    '''The client of the SMS web service (one_sms.asmx), as its web reference declares it. The address is the
    '''one saved in the SMS settings (slot 36); the service itself is outside the suite.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Web.Services.WebServiceBindingAttribute(Name:="one_sms_wsSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class one_sms_ws
        Inherits Global.System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            MyBase.New
            Me.Url = public_objects.web_service_add_read("")
        End Sub
    End Class
End Namespace
