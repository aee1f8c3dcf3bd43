Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace LandatorDBService
    
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event GetLandatorDataCompleted As GetLandatorDataCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLandatorDataIdCompleted As GetLandatorDataIdCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLanguageListCompleted As GetLanguageListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetInventurPartGroupListCompleted As GetInventurPartGroupListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetInventurPartDataListCompleted As GetInventurPartDataListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetInventurPartDataDetailsListCompleted As GetInventurPartDataDetailsListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetInventurPartDataDetailsList2Completed As GetInventurPartDataDetailsList2CompletedEventHandler
        
        '''<remarks/>
        Public Event UpdatePartBestandCompleted As UpdatePartBestandCompletedEventHandler
        
        '''<remarks/>
        Public Event InsertPartBestandDataCompleted As InsertPartBestandDataCompletedEventHandler
        
        '''<remarks/>
        Public Event DeletePartBestandDataCompleted As DeletePartBestandDataCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOrderCamListFromCustomerCompleted As GetOrderCamListFromCustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event SetOrderCamListToCustomerCompleted As SetOrderCamListToCustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event SetOrderCamListToNullCompleted As SetOrderCamListToNullCompletedEventHandler
        
        '''<remarks/>
        Public Event SetOrderCamListOrderFinishedDateCompleted As SetOrderCamListOrderFinishedDateCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBookListCompleted As GetBookListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetNewTipIDsCompleted As GetNewTipIDsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetNewTipIDsV2Completed As GetNewTipIDsV2CompletedEventHandler
        
        '''<remarks/>
        Public Event GetTipTextCompleted As GetTipTextCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTipTextV2Completed As GetTipTextV2CompletedEventHandler
        
        '''<remarks/>
        Public Event GetSNrSuggestionCompleted As GetSNrSuggestionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSNrSuggestionA3Completed As GetSNrSuggestionA3CompletedEventHandler
        
        '''<remarks/>
        Public Event SetLensVersion2Completed As SetLensVersion2CompletedEventHandler
        
        '''<remarks/>
        Public Event SetLensVersion1Completed As SetLensVersion1CompletedEventHandler
        
        '''<remarks/>
        Public Event SetPrimeLight0Completed As SetPrimeLight0CompletedEventHandler
        
        '''<remarks/>
        Public Event SetPrimeLight1Completed As SetPrimeLight1CompletedEventHandler
        
        '''<remarks/>
        Public Event GetLensVersionCompleted As GetLensVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateNewDeviceCompleted As CreateNewDeviceCompletedEventHandler
        
        '''<remarks/>
        Public Event TestNewSNrCompleted As TestNewSNrCompletedEventHandler
        
        '''<remarks/>
        Public Event InsertNewDeviceCompleted As InsertNewDeviceCompletedEventHandler
        
        '''<remarks/>
        Public Event Check4LngUpdateCompleted As Check4LngUpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event Check4LngUpdateV2Completed As Check4LngUpdateV2CompletedEventHandler
        
        '''<remarks/>
        Public Event GetLngFileCompleted As GetLngFileCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLngFileV2Completed As GetLngFileV2CompletedEventHandler
        
        '''<remarks/>
        Public Event Check4UpdateCompleted As Check4UpdateCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTimeLimitCompleted As GetTimeLimitCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTimeLimit2Completed As GetTimeLimit2CompletedEventHandler
        
        '''<remarks/>
        Public Event ValidateDistributorLoginCompleted As ValidateDistributorLoginCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateLicenceCompleted As CreateLicenceCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateLicencePdfplusCompleted As CreateLicencePdfplusCompletedEventHandler
        
        '''<remarks/>
        Public Event InsertHistoryCompleted As InsertHistoryCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDistributorListCompleted As GetDistributorListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomerSalesListCompleted As GetCustomerSalesListCompletedEventHandler
        
        '''<remarks/>
        Public Event CompleteBuyCompleted As CompleteBuyCompletedEventHandler
        
        '''<remarks/>
        Public Event GetHistoryListCompleted As GetHistoryListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBundleActionListCompleted As GetBundleActionListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetExcatScanLicenceCountCompleted As GetExcatScanLicenceCountCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLandatorDetailsCompleted As GetLandatorDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateLandatorDetailsCompleted As UpdateLandatorDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDistributorPricesCompleted As GetDistributorPricesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLabelTextsCompleted As GetLabelTextsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLandatorReadyPriceCompleted As GetLandatorReadyPriceCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBundlePricesCompleted As GetBundlePricesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLicenceCompleted As GetLicenceCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLicenceInternCompleted As GetLicenceInternCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLicenceDetailsCompleted As GetLicenceDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveCustomerNoteCompleted As SaveCustomerNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveNoteCompleted As SaveNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveHistNoteCompleted As SaveHistNoteCompletedEventHandler
        
        '''<remarks/>
        Public Event CloseServiceCaseCompleted As CloseServiceCaseCompletedEventHandler
        
        '''<remarks/>
        Public Event ChangeCustomerCompleted As ChangeCustomerCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.landator.biz/LandatorDBService/GetLandatorList", RequestNamespace:="http://www.landator.biz/LandatorDBService", ResponseNamespace:="http://www.landator.biz/LandatorDBService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLandatorList(ByVal name As String, ByVal passwd As String, ByRef landator_list() As clsLandatorListItem, ByVal FilsterStart As Integer, ByVal FilterEnd As Integer, ByVal DistributorID As Integer, ByVal readyFilter As Boolean) As Boolean
            ' The argument order must match the web method's parameter order exactly, because the
            ' serializer maps the array by position onto the wrapped request element. Because
            ' landator_list is ByRef, whatever the caller passes in is also serialized into the
            ' request. Nothing is a valid value there. The call is synchronous and blocks the
            ' calling thread until the response arrives or the timeout elapses; on a Windows Forms
            ' UI thread that freezes the form. A SOAP fault surfaces as SoapException and a
            ' transport failure as WebException. In both cases the next two lines never run, so
            ' the caller's array keeps its previous value. The login name and password travel as
            ' ordinary parameters in the SOAP body on every page request, alongside the paging
            ' bounds FilsterStart and FilterEnd, DistributorID and readyFilter.
            Dim results() As Object = Me.Invoke("GetLandatorList", New Object() {name, passwd, landator_list, FilsterStart, FilterEnd, DistributorID, readyFilter})
            ' Invoke returns the response values with the function result at index 0 and the ByRef
            ' parameters after it, in declaration order. So index 1 is the returned landator_list,
            ' and it replaces the caller's array outright rather than merging with it. If the
            ' response element deserializes to Nothing, CType passes Nothing through, so the
            ' caller gets Nothing, not an empty array. A response of any other shape makes CType
            ' throw InvalidCastException.
            landator_list = CType(results(1),clsLandatorListItem())
            ' The list has already been assigned by this point, so the caller's array is replaced
            ' even when the service returns False. Callers should check this result before using
            ' the list.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
