' Acts as a SOAP client over HTTP by inheriting SoapHttpClientProtocol, which serializes the
' requests and responses, under the ServiceSoap binding named in the class attributes. The
' constructor points the client at the endpoint URL stored in application settings and decides
' whether the process's default credentials are sent. The shadowed Url and UseDefaultCredentials
' properties share the useDefaultCredentialsSetExplicitly flag. Through it, credentials switched
' on automatically for a local file-system endpoint are switched off again when the URL moves to a
' remote one, while a caller's own choice is kept. Each remote operation has a private
' SendOrPostCallback field and a public Completed event for asynchronous calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LandatorDBService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://www.service-host.example/LandatorDBService")>  _
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Typed as SendOrPostCallback, the delegate shape that SynchronizationContext.Post and
        ''' AsyncOperation.Post accept, taking a single Object state argument. It starts as Nothing,
        ''' as does every callback field below, and each field is named after the remote operation
        ''' it belongs to.
        ''' </summary>
        Private GetLandatorListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Operations whose names end in a digit get their own field rather than sharing one with
        ''' the unsuffixed name, so the completion delegates of the two calls are kept apart.
        ''' </summary>
        Private GetLandatorList2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCamSumsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GenerateTranOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetBookDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServiceTextListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOpenServiceListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServiceCaseDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServiceCaseDetailsSnOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateImageDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteImageTempDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddServiceCaseEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsCameraInDBOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCamTypOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCamIstTypOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HasCameraServiceCaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServiceCaseEinDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServiceCaseTextOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetServiceCaseLastStateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChangeServiceCaseTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OpenServiceCaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDistrubtorNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CloseServiceCaseAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLandatorSearchListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLandatorSearchList2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveImageInDbOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteImageInDbOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLandatorDataListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLandatorDataListAllCaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLandatorDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLandatorDataIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLanguageListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInventurPartGroupListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInventurPartDataListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInventurPartDataDetailsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInventurPartDataDetailsList2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatePartBestandOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertPartBestandDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeletePartBestandDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrderCamListFromCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetOrderCamListToCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetOrderCamListToNullOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetOrderCamListOrderFinishedDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBookListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetNewTipIDsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetNewTipIDsV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTipTextOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTipTextV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSNrSuggestionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSNrSuggestionA3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SetLensVersion1/2 and SetPrimeLight0/1 are separate remote operations, and each keeps
        ''' its own callback field like every other operation here.
        ''' </summary>
        Private SetLensVersion2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetLensVersion1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetPrimeLight0OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetPrimeLight1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLensVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateNewDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TestNewSNrOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertNewDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Check4LngUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Check4LngUpdateV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLngFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLngFileV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Check4UpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTimeLimitOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTimeLimit2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidateDistributorLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateLicenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateLicencePdfplusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDistributorListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerSalesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CompleteBuyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHistoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBundleActionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetExcatScanLicenceCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLandatorDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateLandatorDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDistributorPricesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLabelTextsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLandatorReadyPriceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBundlePricesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLicenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLicenceInternOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLicenceDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveCustomerNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveHistNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CloseServiceCaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChangeCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BuyProductOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was chosen on purpose, by a caller or by the
        ''' constructor for a remote URL, rather than switched on automatically for a local
        ''' file-system endpoint. A Boolean field starts as False, so it reads False until the
        ''' constructor assigns it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The order matters here. Url is assigned first, through the shadowed setter, while the
        ''' flag is still False. Only then is the credential decision made from the new URL.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Reads the endpoint from the application settings, which My.MySettings loads from the
            ' configuration file, so it can be changed there. The assignment goes through the
            ' shadowed Url setter, which compares the base URL still in place with this value.
            Me.Url = Global.ObvaNix.My.MySettings.Default.ObvaNix_LandatorDBService_Service
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through Me runs the shadowed setter, which sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect. The next line must
                ' stay after this one to undo that, or the automatic choice would be taken for a
                ' caller's choice and never reverted by the Url setter.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the credentials stay at the base class value, and marking
                ' the flag True stops a later Url change from altering them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows rather than Overrides, so the tracking runs only when the property is
        ''' reached through a Service-typed reference. Code that holds the object as
        ''' SoapHttpClientProtocol sets the base property directly and bypasses it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Worked case: the constructor found a local file-system URL, so
                ' UseDefaultCredentials is True and the flag is False. Assigning a remote URL then
                ' makes all three tests hold, and the credentials go back to False. If a caller
                ' had set UseDefaultCredentials, or the old URL was already remote, or the new one
                ' is local too, the credentials stay as they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the flag stays False. Going through
                    ' Me.UseDefaultCredentials would mark this automatic reset as explicit and
                    ' block the same reset on later changes.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is replaced only after the check, because the first test has to
                ' read the old value before it is overwritten.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any write through this property counts as explicit, even one that stores the value
        ''' already held. That freezes the credential choice against every later Url change made
        ''' through this class.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is stored before the flag is raised. Either order leaves the same
                ' end state, because nothing between the two lines reads the flag.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is declared with its own handler delegate type, so subscribers get arguments
        ''' specific to that operation. RaiseEvent does nothing when no handler is attached, so an
        ''' event with no subscribers can be raised without a check.
        ''' </summary>
        Public Event GetLandatorListCompleted As GetLandatorListCompletedEventHandler
        
        ''' <summary>
        ''' This event is distinct from GetLandatorListCompleted, so a handler attached to one is
        ''' never invoked when the other is raised.
        ''' </summary>
        Public Event GetLandatorList2Completed As GetLandatorList2CompletedEventHandler
        
        Public Event GetCamSumsCompleted As GetCamSumsCompletedEventHandler
        
        Public Event GenerateTranCompleted As GenerateTranCompletedEventHandler
        
        Public Event SetBookDateCompleted As SetBookDateCompletedEventHandler
        
        Public Event GetServiceTextListCompleted As GetServiceTextListCompletedEventHandler
        
        Public Event GetOpenServiceListCompleted As GetOpenServiceListCompletedEventHandler
        
        Public Event GetServiceCaseDetailsCompleted As GetServiceCaseDetailsCompletedEventHandler
        
        Public Event GetServiceCaseDetailsSnCompleted As GetServiceCaseDetailsSnCompletedEventHandler
        
        Public Event UpdateImageDataCompleted As UpdateImageDataCompletedEventHandler
        
        Public Event DeleteImageTempDataCompleted As DeleteImageTempDataCompletedEventHandler
        
        Public Event AddServiceCaseEventCompleted As AddServiceCaseEventCompletedEventHandler
        
        Public Event IsCameraInDBCompleted As IsCameraInDBCompletedEventHandler
        
        Public Event GetCamTypCompleted As GetCamTypCompletedEventHandler
        
        Public Event SetCamIstTypCompleted As SetCamIstTypCompletedEventHandler
        
        Public Event HasCameraServiceCaseCompleted As HasCameraServiceCaseCompletedEventHandler
        
        Public Event GetServiceCaseEinDateCompleted As GetServiceCaseEinDateCompletedEventHandler
        
        Public Event GetServiceCaseTextCompleted As GetServiceCaseTextCompletedEventHandler
        
        Public Event GetServiceCaseLastStateCompleted As GetServiceCaseLastStateCompletedEventHandler
        
        Public Event ChangeServiceCaseTypeCompleted As ChangeServiceCaseTypeCompletedEventHandler
        
        Public Event OpenServiceCaseCompleted As OpenServiceCaseCompletedEventHandler
        
        Public Event GetDistrubtorNameCompleted As GetDistrubtorNameCompletedEventHandler
        
        Public Event CloseServiceCaseAllCompleted As CloseServiceCaseAllCompletedEventHandler
        
        Public Event GetLandatorSearchListCompleted As GetLandatorSearchListCompletedEventHandler
        
        Public Event GetLandatorSearchList2Completed As GetLandatorSearchList2CompletedEventHandler
        
        Public Event SaveImageInDbCompleted As SaveImageInDbCompletedEventHandler
        
        Public Event DeleteImageInDbCompleted As DeleteImageInDbCompletedEventHandler
        
        ''' <summary>
        ''' GetLandatorDataList and GetLandatorDataListAllCase keep separate events, just as they
        ''' keep separate callback fields. A handler must therefore be attached to each event whose
        ''' completion it needs to see.
        ''' </summary>
        Public Event GetLandatorDataListCompleted As GetLandatorDataListCompletedEventHandler
        
        Public Event GetLandatorDataListAllCaseCompleted As GetLandatorDataListAllCaseCompletedEventHandler
        
    End Class
    
End Namespace
