'------------------------------------------------------------------------------
' The client proxy of the web reference AreaCodeWorldWebService, in the form that
' the IDE writes for a document/literal SOAP web service with a dynamic URL.
'------------------------------------------------------------------------------

Namespace AreaCodeWorldWebService

    ''' <summary>
    ''' Calls to AreaCodeWorld go through Invoke of SoapHttpClientProtocol. Invoke builds a SOAP
    ''' request from the attributes on this class and its method, posts it to Url, and reads the
    ''' reply back into an AREACODEWORLD.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="AreaCodeWorldSoap", [Namespace]:="http://www.symeza.com/")> _
    Public Class AreaCodeWorldWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            MyBase.New()
            ' When the key is missing from appSettings, the lookup returns Nothing and the fixed
            ' default below is used. Any value that is present is taken as given, even an empty
            ' one. IsConnectionAvailable builds a proxy only to read this Url.
            Dim urlSetting As String = System.Configuration.ConfigurationSettings.AppSettings("AreaCodeWorldDesktop.AreaCodeWorldWebService.AreaCodeWorldWebService")
            If (Not (urlSetting) Is Nothing) Then
                Me.Url = urlSetting
            Else
                Me.Url = "http://www.symeza.com/webservices/AreaCodeWorld.asmx"
            End If
        End Sub

        ''' <summary>
        ''' The call is document/literal and wrapped. NPA, NXX and LicenseKey are sent as child
        ''' elements of one AreaCodeWorld element in the service namespace. These are the names that
        ''' the stub server's Value function looks for.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.symeza.com/AreaCodeWorld", RequestNamespace:="http://www.symeza.com/", ResponseNamespace:="http://www.symeza.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function AreaCodeWorld(ByVal NPA As String, ByVal NXX As String, ByVal LicenseKey As String) As AREACODEWORLD
            ' The object array must follow the parameter order above. results(0) is the method's
            ' return value, read from the AreaCodeWorldResult element.
            Dim results() As Object = Me.Invoke("AreaCodeWorld", New Object() {NPA, NXX, LicenseKey})
            Return CType(results(0), AREACODEWORLD)
        End Function

    End Class

    ''' <summary>
    ''' XmlSerializer fills each public field from the response element of the same name in the
    ''' service namespace. A field whose element is absent stays Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.symeza.com/")> _
    Public Class AREACODEWORLD
        Public NPA As String
        Public NXX As String
        Public CITY As String
        Public STATE As String
        Public LATA As String
        Public COUNTRY As String
        Public COUNTY As String
        Public OVERLAY As String
        Public OCN As String
        Public COMPANY As String
        Public MESSAGE As String
        ''' <summary>
        ''' This is text like every field, so a count such as "5" reaches the form as a string and
        ''' the form has to parse it.
        ''' </summary>
        Public CREDITSAVAILABLE As String
        Public TIME_ZONE As String
        Public LONGITUDE As String
        Public LATITUDE As String
        Public ZIPCODE_POSTALCODE As String
        Public COUNTRY_POPULATION As String
        Public FIPS_COUNTY_CODE As String
        Public MSA_COUNTY_CODE As String
        Public PMSA_COUNTY_CODE As String
        Public CBSA_COUNTY_CODE As String
        Public OBSERVES_DST As String
        Public ZIPCODE_COUNT As String
        Public ZIPCODE_FREQUENCY As String
        Public NEW_NPA As String
        Public NXX_INTRO_VERSION As String
        Public NXX_USE_TYPE As String
        Public RATE_CENTER As String
        Public SWITCH_CLLI As String
        Public RC_VERTICAL As String
        Public RC_HORIZONTAL As String
    End Class

End Namespace
