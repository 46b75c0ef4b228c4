Imports System.ServiceModel

Namespace VC
    
    ''' <summary>
    ''' Client proxy for the IVirtualClient contract. Every member passes its request to the channel
    ''' unchanged and returns the reply as received. Nothing is checked, cached, retried or
    ''' translated here, so all rules about valid input are enforced, if at all, by the service. A
    ''' fault sent by the service arrives as a FaultException, a transport failure as a
    ''' CommunicationException, and a missed deadline as a TimeoutException. Once the client is in
    ''' the Faulted state every further call throws; Abort it and build a new instance. Close and
    ''' Dispose on a faulted client also throw. DebuggerStepThrough makes the debugger step over
    ''' these members, so set breakpoints in the callers. The GeneratedCode attribute marks the
    ''' class as produced from the service description. Updating the service reference rewrites it,
    ''' so keep custom logic in a wrapper or a partial class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class VirtualClientClient
        Inherits System.ServiceModel.ClientBase(Of lanvaVex.VC.IVirtualClient)
        Implements lanvaVex.VC.IVirtualClient
        
        ''' <summary>
        ''' Reads the only client endpoint configured for IVirtualClient. If the configuration file
        ''' has none, or more than one, for this contract, construction throws
        ''' InvalidOperationException.
        ''' </summary>
        Public Sub New()
            ' ClientBase only selects the endpoint here and opens nothing, so a wrong address or a
            ' stopped service is first noticed by the first operation call. Set ClientCredentials
            ' and endpoint behaviors before that call. Opening fixes the channel factory, and
            ' later changes to it are refused.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match the name attribute of a client endpoint for this contract, or
        ''' construction throws InvalidOperationException.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Matching uses both this name and the contract, so an endpoint with the right name
            ' but a different contract attribute is not accepted. The special name "*" picks the
            ' single endpoint configured for IVirtualClient when exactly one exists.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviors come from the named endpoint, and only the address is replaced.
        ''' The string must be an absolute URI, or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Once a client opens, it keeps one fixed address. To reach several servers through
            ' the same configured endpoint, build one client per address rather than switching the
            ' address on a live client.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but an EndpointAddress can also carry the expected server
        ''' identity and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The address scheme must suit the binding's transport. For example, an https address
            ' combined with a binding set up for http is rejected with an ArgumentException, at
            ' the latest when the channel is first created.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No configuration is read. Timeouts, security and message size quotas are exactly those
        ''' set on the binding passed in, so large replies need a raised MaxReceivedMessageSize on
        ''' that binding.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The binding is read when the client opens, so changing the same binding object
            ' afterwards does not change this client. One binding instance can be passed to
            ' several clients built this way.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The Implements clause, not the method name, ties this member to IVirtualClient, and the
        ''' body calls the interface member on Channel. Renaming the public method therefore changes
        ''' only what callers of this class write, never which service operation runs.
        ''' </summary>
        Public Function getCustomAttrOfDalbelioObject(ByVal request As lanvaVex.VC.getCustomAttrOfDalbelioObjectRequest) As lanvaVex.VC.getCustomAttrOfDalbelioObjectResponse Implements lanvaVex.VC.IVirtualClient.getCustomAttrOfDalbelioObject
            ' Every member below has this same shape. Channel is created on first use, and an
            ' unopened client opens itself on its first call. That first call therefore also pays
            ' for connection setup and can fail while opening rather than in the operation. Each
            ' call blocks the calling thread until the reply arrives or the binding's send timeout
            ' passes.
            Return MyBase.Channel.getCustomAttrOfDalbelioObject(request)
        End Function
        
        ''' <summary>
        ''' This is a different operation from getCustomAttrOfDalbelioObject, with its own request
        ''' and response types. A request built for one cannot be handed to the other, and the
        ''' compiler enforces that.
        ''' </summary>
        Public Function getCustomAttrOfDalbelioPreference(ByVal request As lanvaVex.VC.getCustomAttrOfDalbelioPreferenceRequest) As lanvaVex.VC.getCustomAttrOfDalbelioPreferenceResponse Implements lanvaVex.VC.IVirtualClient.getCustomAttrOfDalbelioPreference
            Return MyBase.Channel.getCustomAttrOfDalbelioPreference(request)
        End Function
        
        ''' <summary>
        ''' This sends a real request through the channel. It therefore exercises the configured
        ''' endpoint and binding, and it opens the client as a side effect.
        ''' </summary>
        Public Function Test(ByVal request As lanvaVex.VC.TestRequest) As lanvaVex.VC.TestResponse Implements lanvaVex.VC.IVirtualClient.Test
            ' A failure here faults the client just as a failure in any other member would. After
            ' an unsuccessful test, abort the instance and replace it before making real calls.
            Return MyBase.Channel.Test(request)
        End Function
        
        ''' <summary>
        ''' Each call asks the service again, and this class keeps no earlier list. Two calls in a
        ''' row can return different sets, and any comparison between them is the caller's job.
        ''' </summary>
        Public Function GetAllPrintJobs(ByVal request As lanvaVex.VC.GetAllPrintJobsRequest) As lanvaVex.VC.GetAllPrintJobsResponse Implements lanvaVex.VC.IVirtualClient.GetAllPrintJobs
            Return MyBase.Channel.GetAllPrintJobs(request)
        End Function
        
        ''' <summary>
        ''' This and GetAvailableJobsinQueue are separate operations with separate request types.
        ''' The class never calls one to build the other's result, so the caller decides whether to
        ''' read all queues or one.
        ''' </summary>
        Public Function GetAvailableJobsforAllQueues(ByVal request As lanvaVex.VC.GetAvailableJobsforAllQueuesRequest) As lanvaVex.VC.GetAvailableJobsforAllQueuesResponse Implements lanvaVex.VC.IVirtualClient.GetAvailableJobsforAllQueues
            Return MyBase.Channel.GetAvailableJobsforAllQueues(request)
        End Function
        
        ''' <summary>
        ''' Reading several queues this way costs one blocking round trip per queue. The queues are
        ''' read at different moments, not together, so the combined picture can be inconsistent.
        ''' </summary>
        Public Function GetAvailableJobsinQueue(ByVal request As lanvaVex.VC.GetAvailableJobsinQueueRequest) As lanvaVex.VC.GetAvailableJobsinQueueResponse Implements lanvaVex.VC.IVirtualClient.GetAvailableJobsinQueue
            Return MyBase.Channel.GetAvailableJobsinQueue(request)
        End Function
        
        ''' <summary>
        ''' Nothing here ties this request to a later NotifyPrintJobHandled. If the caller stops
        ''' between the two calls, whatever the service recorded for this request stays until some
        ''' other request changes it.
        ''' </summary>
        Public Function RequestHandlePrintJob(ByVal request As lanvaVex.VC.RequestHandlePrintJobRequest) As lanvaVex.VC.RequestHandlePrintJobResponse Implements lanvaVex.VC.IVirtualClient.RequestHandlePrintJob
            Return MyBase.Channel.RequestHandlePrintJob(request)
        End Function
        
        ''' <summary>
        ''' This is its own round trip, independent of RequestHandlePrintJob. A failure here does
        ''' not undo the earlier request, and the earlier success does not guarantee this one.
        ''' </summary>
        Public Function NotifyPrintJobHandled(ByVal request As lanvaVex.VC.NotifyPrintJobHandledRequest) As lanvaVex.VC.NotifyPrintJobHandledResponse Implements lanvaVex.VC.IVirtualClient.NotifyPrintJobHandled
            Return MyBase.Channel.NotifyPrintJobHandled(request)
        End Function
        
        ''' <summary>
        ''' GetFinancialTenderTypeList, GetAllTenderTypes and GetTenderTypes are three distinct
        ''' operations with distinct response types. Their replies cannot be substituted for one
        ''' another in code, even where they may describe similar things.
        ''' </summary>
        Public Function GetFinancialTenderTypeList(ByVal request As lanvaVex.VC.GetFinancialTenderTypeListRequest) As lanvaVex.VC.GetFinancialTenderTypeListResponse Implements lanvaVex.VC.IVirtualClient.GetFinancialTenderTypeList
            Return MyBase.Channel.GetFinancialTenderTypeList(request)
        End Function
        
        ''' <summary>
        ''' A TimeoutException does not show whether the service already ran the request. If this
        ''' call changes state on the service, check that state before sending it again, or the
        ''' effect may be applied twice.
        ''' </summary>
        Public Function StartOfDay(ByVal request As lanvaVex.VC.StartOfDayRequest) As lanvaVex.VC.StartOfDayResponse Implements lanvaVex.VC.IVirtualClient.StartOfDay
            ' No order between StartOfDay and EndOfDay is enforced on this side. Either can be
            ' sent at any time, and only the service's reply or fault shows whether it was
            ' accepted.
            Return MyBase.Channel.StartOfDay(request)
        End Function
        
        ''' <summary>
        ''' As with StartOfDay, a timeout or lost connection leaves the outcome unknown. Confirm the
        ''' result on the service before repeating the request.
        ''' </summary>
        Public Function EndOfDay(ByVal request As lanvaVex.VC.EndOfDayRequest) As lanvaVex.VC.EndOfDayResponse Implements lanvaVex.VC.IVirtualClient.EndOfDay
            ' Reads sent before and after this call are separate requests, and this class keeps no
            ' snapshot. Any before-and-after comparison must be built by the caller from replies
            ' it kept.
            Return MyBase.Channel.EndOfDay(request)
        End Function
        
        ''' <summary>
        ''' Each financial figure comes from its own operation. Reading gross sales, taxes and
        ''' discounts one after another takes three round trips, and data can change between them,
        ''' so totals combined from several replies need not describe one moment.
        ''' </summary>
        Public Function GetFinancialGrossSales(ByVal request As lanvaVex.VC.GetFinancialGrossSalesRequest) As lanvaVex.VC.GetFinancialGrossSalesResponse Implements lanvaVex.VC.IVirtualClient.GetFinancialGrossSales
            Return MyBase.Channel.GetFinancialGrossSales(request)
        End Function
        
        ''' <summary>
        ''' This follows the same pattern as GetFinancialGrossSales: one blocking request, nothing
        ''' cached, and the reply handed back with no arithmetic done here.
        ''' </summary>
        Public Function GetFinancialTaxes(ByVal request As lanvaVex.VC.GetFinancialTaxesRequest) As lanvaVex.VC.GetFinancialTaxesResponse Implements lanvaVex.VC.IVirtualClient.GetFinancialTaxes
            Return MyBase.Channel.GetFinancialTaxes(request)
        End Function
        
        ''' <summary>
        ''' No figure is added, rounded or converted on this side. Any sum across this reply and the
        ''' other financial replies is computed by the caller.
        ''' </summary>
        Public Function GetFinancialDiscounts(ByVal request As lanvaVex.VC.GetFinancialDiscountsRequest) As lanvaVex.VC.GetFinancialDiscountsResponse Implements lanvaVex.VC.IVirtualClient.GetFinancialDiscounts
            Return MyBase.Channel.GetFinancialDiscounts(request)
        End Function
        
        ''' <summary>
        ''' A failed call and an empty result look different here. A failure arrives as an
        ''' exception, while whatever the service sends when there is nothing to report comes back
        ''' as a normal response.
        ''' </summary>
        Public Function GetFinancialAutoGratuities(ByVal request As lanvaVex.VC.GetFinancialAutoGratuitiesRequest) As lanvaVex.VC.GetFinancialAutoGratuitiesResponse Implements lanvaVex.VC.IVirtualClient.GetFinancialAutoGratuities
            Return MyBase.Channel.GetFinancialAutoGratuities(request)
        End Function
        
        Public Function GetFinancialTransactions(ByVal request As lanvaVex.VC.GetFinancialTransactionsRequest) As lanvaVex.VC.GetFinancialTransactionsResponse Implements lanvaVex.VC.IVirtualClient.GetFinancialTransactions
            ' A transaction listing grows with the data on the service, but the size the client
            ' accepts is fixed by the binding. The size limit noted on GetReportHtml holds for
            ' this reply as well.
            Return MyBase.Channel.GetFinancialTransactions(request)
        End Function
        
        ''' <summary>
        ''' Nothing on this side holds extended data, so there is nothing local to clear. Any copy
        ''' the caller kept from a GetExtendedData call is stale once this returns.
        ''' </summary>
        Public Function DeleteExtendedDataforObject(ByVal request As lanvaVex.VC.DeleteExtendedDataforObjectRequest) As lanvaVex.VC.DeleteExtendedDataforObjectResponse Implements lanvaVex.VC.IVirtualClient.DeleteExtendedDataforObject
            Return MyBase.Channel.DeleteExtendedDataforObject(request)
        End Function
        
        ''' <summary>
        ''' Deleting with a subkey is its own operation with its own request type, not a variant of
        ''' DeleteExtendedDataforObject. This class never combines the two.
        ''' </summary>
        Public Function DeleteExtendedDataforObjectwithSubkey(ByVal request As lanvaVex.VC.DeleteExtendedDataforObjectwithSubkeyRequest) As lanvaVex.VC.DeleteExtendedDataforObjectwithSubkeyResponse Implements lanvaVex.VC.IVirtualClient.DeleteExtendedDataforObjectwithSubkey
            Return MyBase.Channel.DeleteExtendedDataforObjectwithSubkey(request)
        End Function
        
        ''' <summary>
        ''' After a timeout it is unknown whether anything was removed. A following
        ''' GetExtendedDataforApp call shows the actual state, since this class remembers nothing
        ''' about the attempt.
        ''' </summary>
        Public Function DeleteExtendedDataforApp(ByVal request As lanvaVex.VC.DeleteExtendedDataforAppRequest) As lanvaVex.VC.DeleteExtendedDataforAppResponse Implements lanvaVex.VC.IVirtualClient.DeleteExtendedDataforApp
            Return MyBase.Channel.DeleteExtendedDataforApp(request)
        End Function
        
        ''' <summary>
        ''' Returns whatever the service stores at the time of the call. No earlier reply is reused,
        ''' so reading the same data twice costs two round trips.
        ''' </summary>
        Public Function GetExtendedDataforApp(ByVal request As lanvaVex.VC.GetExtendedDataforAppRequest) As lanvaVex.VC.GetExtendedDataforAppResponse Implements lanvaVex.VC.IVirtualClient.GetExtendedDataforApp
            Return MyBase.Channel.GetExtendedDataforApp(request)
        End Function
        
        ''' <summary>
        ''' Each call returns before the next is sent. A read issued after a store has returned
        ''' therefore reaches the service after the store's reply, which is the order callers rely
        ''' on to read back what they just stored.
        ''' </summary>
        Public Function GetExtendedDataforObject(ByVal request As lanvaVex.VC.GetExtendedDataforObjectRequest) As lanvaVex.VC.GetExtendedDataforObjectResponse Implements lanvaVex.VC.IVirtualClient.GetExtendedDataforObject
            Return MyBase.Channel.GetExtendedDataforObject(request)
        End Function
        
        ''' <summary>
        ''' The subkey lookup is a separate operation. A caller that needs both the plain and the
        ''' subkey form makes two calls.
        ''' </summary>
        Public Function GetExtendedDataforObjectwithSubkey(ByVal request As lanvaVex.VC.GetExtendedDataforObjectwithSubkeyRequest) As lanvaVex.VC.GetExtendedDataforObjectwithSubkeyResponse Implements lanvaVex.VC.IVirtualClient.GetExtendedDataforObjectwithSubkey
            Return MyBase.Channel.GetExtendedDataforObjectwithSubkey(request)
        End Function
        
        ''' <summary>
        ''' Four store operations sit together here, each with its own request type. This class
        ''' converts nothing between them, so the caller picks the member whose request fits the
        ''' data it holds.
        ''' </summary>
        Public Function StoreExtendedData(ByVal request As lanvaVex.VC.StoreExtendedDataRequest) As lanvaVex.VC.StoreExtendedDataResponse Implements lanvaVex.VC.IVirtualClient.StoreExtendedData
            Return MyBase.Channel.StoreExtendedData(request)
        End Function
        
        ''' <summary>
        ''' The request is sent as one message, so its size is limited by the service's receive
        ''' quota, not by anything here.
        ''' </summary>
        Public Function StoreExtendedDataBytes(ByVal request As lanvaVex.VC.StoreExtendedDataBytesRequest) As lanvaVex.VC.StoreExtendedDataBytesResponse Implements lanvaVex.VC.IVirtualClient.StoreExtendedDataBytes
            ' After a timeout the caller cannot tell whether the data was stored. Resending
            ' transmits the whole payload again, so for large payloads, reading back first is
            ' cheaper than blind repetition.
            Return MyBase.Channel.StoreExtendedDataBytes(request)
        End Function
        
        Public Function StoreExtendedDataString(ByVal request As lanvaVex.VC.StoreExtendedDataStringRequest) As lanvaVex.VC.StoreExtendedDataStringResponse Implements lanvaVex.VC.IVirtualClient.StoreExtendedDataString
            ' The text in the request is sent exactly as set. No trimming, re-encoding or length
            ' check happens in this class.
            Return MyBase.Channel.StoreExtendedDataString(request)
        End Function
        
        Public Function StoreExtendedDataXML(ByVal request As lanvaVex.VC.StoreExtendedDataXMLRequest) As lanvaVex.VC.StoreExtendedDataXMLResponse Implements lanvaVex.VC.IVirtualClient.StoreExtendedDataXML
            ' XML content travels inside the request message and is not parsed or checked by this
            ' class. Malformed content is found, if at all, by the service.
            Return MyBase.Channel.StoreExtendedDataXML(request)
        End Function
        
        ''' <summary>
        ''' Each filter combination in the getLoggableEvents group has its own operation and request
        ''' type. Narrowing a query means switching to another member, not setting an extra field
        ''' here.
        ''' </summary>
        Public Function getLoggableEvents(ByVal request As lanvaVex.VC.getLoggableEventsRequest) As lanvaVex.VC.getLoggableEventsResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEvents
            Return MyBase.Channel.getLoggableEvents(request)
        End Function
        
        ''' <summary>
        ''' Filtering happens on the service, and the result still arrives as one reply. A broad
        ''' filter can therefore still produce a large message.
        ''' </summary>
        Public Function getLoggableEventsByType(ByVal request As lanvaVex.VC.getLoggableEventsByTypeRequest) As lanvaVex.VC.getLoggableEventsByTypeResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEventsByType
            Return MyBase.Channel.getLoggableEventsByType(request)
        End Function
        
        ''' <summary>
        ''' Combining this with getLoggableEventsByType takes two round trips, and the intersection
        ''' must be worked out by the caller. This class does not combine replies.
        ''' </summary>
        Public Function getLoggableEventsByID(ByVal request As lanvaVex.VC.getLoggableEventsByIDRequest) As lanvaVex.VC.getLoggableEventsByIDResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEventsByID
            Return MyBase.Channel.getLoggableEventsByID(request)
        End Function
        
        ''' <summary>
        ''' This is a separate operation from the single-filter members above, with its own request
        ''' type. Nothing here derives its result from them.
        ''' </summary>
        Public Function getLoggableEventsByTypeAndID(ByVal request As lanvaVex.VC.getLoggableEventsByTypeAndIDRequest) As lanvaVex.VC.getLoggableEventsByTypeAndIDResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEventsByTypeAndID
            Return MyBase.Channel.getLoggableEventsByTypeAndID(request)
        End Function
        
        ''' <summary>
        ''' The Date and RecordedDate variants are distinct operations. Which stored date each one
        ''' compares against is decided by the service, not by this class.
        ''' </summary>
        Public Function getLoggableEventsByDate(ByVal request As lanvaVex.VC.getLoggableEventsByDateRequest) As lanvaVex.VC.getLoggableEventsByDateResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEventsByDate
            Return MyBase.Channel.getLoggableEventsByDate(request)
        End Function
        
        ''' <summary>
        ''' Date values go out as the caller set them. No time-zone conversion happens here, so
        ''' whether the request holds local or universal time is the caller's responsibility.
        ''' </summary>
        Public Function getLoggableEventsByTypeAndDate(ByVal request As lanvaVex.VC.getLoggableEventsByTypeAndDateRequest) As lanvaVex.VC.getLoggableEventsByTypeAndDateResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEventsByTypeAndDate
            Return MyBase.Channel.getLoggableEventsByTypeAndDate(request)
        End Function
        
        ''' <summary>
        ''' This is one more filter combination with its own request type. Swapping to it from a
        ''' neighbouring member means building a different request object.
        ''' </summary>
        Public Function getLoggableEventsByTypeIDAndDate(ByVal request As lanvaVex.VC.getLoggableEventsByTypeIDAndDateRequest) As lanvaVex.VC.getLoggableEventsByTypeIDAndDateResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEventsByTypeIDAndDate
            Return MyBase.Channel.getLoggableEventsByTypeIDAndDate(request)
        End Function
        
        ''' <summary>
        ''' A caller polling with this member must keep the last ID it saw itself. The client holds
        ''' nothing between requests, and a new client instance starts with no memory of earlier
        ''' polls.
        ''' </summary>
        Public Function GetLoggableEventsByTypeSinceId(ByVal request As lanvaVex.VC.GetLoggableEventsByTypeSinceIdRequest) As lanvaVex.VC.GetLoggableEventsByTypeSinceIdResponse Implements lanvaVex.VC.IVirtualClient.GetLoggableEventsByTypeSinceId
            Return MyBase.Channel.GetLoggableEventsByTypeSinceId(request)
        End Function
        
        ''' <summary>
        ''' Like the Date variants, this applies no conversion to the dates in the request. The
        ''' values reach the service exactly as serialized from what the caller set.
        ''' </summary>
        Public Function getLoggableEventsByRecordedDate(ByVal request As lanvaVex.VC.getLoggableEventsByRecordedDateRequest) As lanvaVex.VC.getLoggableEventsByRecordedDateResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEventsByRecordedDate
            Return MyBase.Channel.getLoggableEventsByRecordedDate(request)
        End Function
        
        ''' <summary>
        ''' A type filter plus a recorded-date filter is its own operation here. Calling the two
        ''' single filters and merging the results would cost two round trips instead.
        ''' </summary>
        Public Function getLoggableEventsByTypeAndRecordedDate(ByVal request As lanvaVex.VC.getLoggableEventsByTypeAndRecordedDateRequest) As lanvaVex.VC.getLoggableEventsByTypeAndRecordedDateResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEventsByTypeAndRecordedDate
            Return MyBase.Channel.getLoggableEventsByTypeAndRecordedDate(request)
        End Function
        
        ''' <summary>
        ''' This is the most specific of the RecordedDate variants. It is still one request, one
        ''' reply and no local filtering.
        ''' </summary>
        Public Function getLoggableEventsByTypeIDAndRecordedDate(ByVal request As lanvaVex.VC.getLoggableEventsByTypeIDAndRecordedDateRequest) As lanvaVex.VC.getLoggableEventsByTypeIDAndRecordedDateResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEventsByTypeIDAndRecordedDate
            Return MyBase.Channel.getLoggableEventsByTypeIDAndRecordedDate(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent as a complete request. Nothing here checks whether another client
        ''' changed the same table since the caller last read it.
        ''' </summary>
        Public Function editTable(ByVal request As lanvaVex.VC.editTableRequest) As lanvaVex.VC.editTableResponse Implements lanvaVex.VC.IVirtualClient.editTable
            Return MyBase.Channel.editTable(request)
        End Function
        
        ''' <summary>
        ''' Sending this twice, for example after a timeout, sends two add requests. Whether that
        ''' creates two tables is decided by the service, not here.
        ''' </summary>
        Public Function addTable(ByVal request As lanvaVex.VC.addTableRequest) As lanvaVex.VC.addTableResponse Implements lanvaVex.VC.IVirtualClient.addTable
            Return MyBase.Channel.addTable(request)
        End Function
        
        ''' <summary>
        ''' Layout edits and table edits are separate operations. Changing a table's data and its
        ''' layout takes two requests that can succeed or fail independently.
        ''' </summary>
        Public Function editTableLayout(ByVal request As lanvaVex.VC.editTableLayoutRequest) As lanvaVex.VC.editTableLayoutResponse Implements lanvaVex.VC.IVirtualClient.editTableLayout
            Return MyBase.Channel.editTableLayout(request)
        End Function
        
        ''' <summary>
        ''' The count reflects the service's data when this call runs. Tables added afterwards can
        ''' change it before the caller uses the number.
        ''' </summary>
        Public Function getNoOfPagesForAreaSet(ByVal request As lanvaVex.VC.getNoOfPagesForAreaSetRequest) As lanvaVex.VC.getNoOfPagesForAreaSetResponse Implements lanvaVex.VC.IVirtualClient.getNoOfPagesForAreaSet
            Return MyBase.Channel.getNoOfPagesForAreaSet(request)
        End Function
        
        ''' <summary>
        ''' Nothing on this side reserves the location returned. Other clients' requests can run
        ''' between this call and a later addTable.
        ''' </summary>
        Public Function getTableNextLocation(ByVal request As lanvaVex.VC.getTableNextLocationRequest) As lanvaVex.VC.getTableNextLocationResponse Implements lanvaVex.VC.IVirtualClient.getTableNextLocation
            Return MyBase.Channel.getTableNextLocation(request)
        End Function
        
        ''' <summary>
        ''' Coordinates go out exactly as the request holds them. No rounding or bounds check
        ''' happens in this class.
        ''' </summary>
        Public Function getTableLocationXmlByCoords(ByVal request As lanvaVex.VC.getTableLocationXmlByCoordsRequest) As lanvaVex.VC.getTableLocationXmlByCoordsResponse Implements lanvaVex.VC.IVirtualClient.getTableLocationXmlByCoords
            Return MyBase.Channel.getTableLocationXmlByCoords(request)
        End Function
        
        ''' <summary>
        ''' The collection is fetched fresh each time. There is no local preference cache to
        ''' invalidate after a preference is edited through another member.
        ''' </summary>
        Public Function getAllPrefsCollection(ByVal request As lanvaVex.VC.getAllPrefsCollectionRequest) As lanvaVex.VC.getAllPrefsCollectionResponse Implements lanvaVex.VC.IVirtualClient.getAllPrefsCollection
            Return MyBase.Channel.getAllPrefsCollection(request)
        End Function
        
        ''' <summary>
        ''' Statuses are listed from the service on every call. A status added through
        ''' AddTicketStatus appears only in replies requested after that add returned.
        ''' </summary>
        Public Function GetAllTicketStatus(ByVal request As lanvaVex.VC.GetAllTicketStatusRequest) As lanvaVex.VC.GetAllTicketStatusResponse Implements lanvaVex.VC.IVirtualClient.GetAllTicketStatus
            Return MyBase.Channel.GetAllTicketStatus(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends a second add request. The client cannot tell whether the
        ''' first one was applied.
        ''' </summary>
        Public Function AddTicketStatus(ByVal request As lanvaVex.VC.AddTicketStatusRequest) As lanvaVex.VC.AddTicketStatusResponse Implements lanvaVex.VC.IVirtualClient.AddTicketStatus
            Return MyBase.Channel.AddTicketStatus(request)
        End Function
        
        ''' <summary>
        ''' The whole edit request is sent as set, with no comparison against an earlier
        ''' GetAllTicketStatus reply.
        ''' </summary>
        Public Function EditTicketStatus(ByVal request As lanvaVex.VC.EditTicketStatusRequest) As lanvaVex.VC.EditTicketStatusResponse Implements lanvaVex.VC.IVirtualClient.EditTicketStatus
            Return MyBase.Channel.EditTicketStatus(request)
        End Function
        
        ''' <summary>
        ''' The reply is handed back untouched. Any totals across drawer removals are computed by
        ''' the caller.
        ''' </summary>
        Public Function getDrawerRemovals(ByVal request As lanvaVex.VC.getDrawerRemovalsRequest) As lanvaVex.VC.getDrawerRemovalsResponse Implements lanvaVex.VC.IVirtualClient.getDrawerRemovals
            Return MyBase.Channel.getDrawerRemovals(request)
        End Function
        
        ''' <summary>
        ''' A timeout leaves it unknown whether the edit took effect. A fresh read shows the current
        ''' state, since this class records nothing about the attempt.
        ''' </summary>
        Public Function EditCashDrawerTransaction(ByVal request As lanvaVex.VC.EditCashDrawerTransactionRequest) As lanvaVex.VC.EditCashDrawerTransactionResponse Implements lanvaVex.VC.IVirtualClient.EditCashDrawerTransaction
            Return MyBase.Channel.EditCashDrawerTransaction(request)
        End Function
        
        ''' <summary>
        ''' This name differs from getCustomAttrOfDalbelioObjectCollection by only a few letters,
        ''' but the two are separate operations with separate request types. A mix-up is caught at
        ''' compile time only because those types differ.
        ''' </summary>
        Public Function getCustomAttrOfDalbelioObjCollection(ByVal request As lanvaVex.VC.getCustomAttrOfDalbelioObjCollectionRequest) As lanvaVex.VC.getCustomAttrOfDalbelioObjCollectionResponse Implements lanvaVex.VC.IVirtualClient.getCustomAttrOfDalbelioObjCollection
            Return MyBase.Channel.getCustomAttrOfDalbelioObjCollection(request)
        End Function
        
        ''' <summary>
        ''' This is a collection form with its own request type, separate from
        ''' getCustomAttrOfDalbelioPreference. A reply from one cannot be used in place of the
        ''' other.
        ''' </summary>
        Public Function getCustomAttrOfPreferenceCollection(ByVal request As lanvaVex.VC.getCustomAttrOfPreferenceCollectionRequest) As lanvaVex.VC.getCustomAttrOfPreferenceCollectionResponse Implements lanvaVex.VC.IVirtualClient.getCustomAttrOfPreferenceCollection
            Return MyBase.Channel.getCustomAttrOfPreferenceCollection(request)
        End Function
        
        ''' <summary>
        ''' The subcategory listing is requested on every call. Nothing is filtered or sorted in
        ''' this class.
        ''' </summary>
        Public Function GetAllPrefsSubcategory(ByVal request As lanvaVex.VC.GetAllPrefsSubcategoryRequest) As lanvaVex.VC.GetAllPrefsSubcategoryResponse Implements lanvaVex.VC.IVirtualClient.GetAllPrefsSubcategory
            Return MyBase.Channel.GetAllPrefsSubcategory(request)
        End Function
        
        ''' <summary>
        ''' This is a separate operation from getPreference and getAllPrefsCollection. Each has its
        ''' own request type, and none is derived from another here.
        ''' </summary>
        Public Function getwsPrefs(ByVal request As lanvaVex.VC.getwsPrefsRequest) As lanvaVex.VC.getwsPrefsResponse Implements lanvaVex.VC.IVirtualClient.getwsPrefs
            Return MyBase.Channel.getwsPrefs(request)
        End Function
        
        ''' <summary>
        ''' See getCustomAttrOfDalbelioObjCollection: the near-identical names lead to different
        ''' service operations.
        ''' </summary>
        Public Function getCustomAttrOfDalbelioObjectCollection(ByVal request As lanvaVex.VC.getCustomAttrOfDalbelioObjectCollectionRequest) As lanvaVex.VC.getCustomAttrOfDalbelioObjectCollectionResponse Implements lanvaVex.VC.IVirtualClient.getCustomAttrOfDalbelioObjectCollection
            Return MyBase.Channel.getCustomAttrOfDalbelioObjectCollection(request)
        End Function
        
        ''' <summary>
        ''' LinkChoiceToPrinter and LinkPrinterToChoice both exist as separate operations with their
        ''' own request types. This class does not treat them as one call in two directions.
        ''' </summary>
        Public Function LinkChoiceToPrinter(ByVal request As lanvaVex.VC.LinkChoiceToPrinterRequest) As lanvaVex.VC.LinkChoiceToPrinterResponse Implements lanvaVex.VC.IVirtualClient.LinkChoiceToPrinter
            Return MyBase.Channel.LinkChoiceToPrinter(request)
        End Function
        
        ''' <summary>
        ''' LinkJobToPrinter and LinkPrinterToJob are likewise separate operations. Switching from
        ''' one to the other changes which operation the service runs.
        ''' </summary>
        Public Function LinkJobToPrinter(ByVal request As lanvaVex.VC.LinkJobToPrinterRequest) As lanvaVex.VC.LinkJobToPrinterResponse Implements lanvaVex.VC.IVirtualClient.LinkJobToPrinter
            Return MyBase.Channel.LinkJobToPrinter(request)
        End Function
        
        ''' <summary>
        ''' This read shows link changes only if it is sent after those link or unlink calls
        ''' returned. Nothing here refreshes it automatically.
        ''' </summary>
        Public Function GetChoicesForPrinter(ByVal request As lanvaVex.VC.GetChoicesForPrinterRequest) As lanvaVex.VC.GetChoicesForPrinterResponse Implements lanvaVex.VC.IVirtualClient.GetChoicesForPrinter
            Return MyBase.Channel.GetChoicesForPrinter(request)
        End Function
        
        ''' <summary>
        ''' Another independent read. Combining items, choices and jobs for one printer takes three
        ''' round trips, made at three different moments.
        ''' </summary>
        Public Function GetItemsForPrinter(ByVal request As lanvaVex.VC.GetItemsForPrinterRequest) As lanvaVex.VC.GetItemsForPrinterResponse Implements lanvaVex.VC.IVirtualClient.GetItemsForPrinter
            Return MyBase.Channel.GetItemsForPrinter(request)
        End Function
        
        ''' <summary>
        ''' The reply is returned as received, with no merging against GetPrintersForJob. Links
        ''' listed from the two directions are read separately and can differ if changed in between.
        ''' </summary>
        Public Function GetJobsForPrinter(ByVal request As lanvaVex.VC.GetJobsForPrinterRequest) As lanvaVex.VC.GetJobsForPrinterResponse Implements lanvaVex.VC.IVirtualClient.GetJobsForPrinter
            Return MyBase.Channel.GetJobsForPrinter(request)
        End Function
        
        ''' <summary>
        ''' Sending this again after a timeout asks the service to add again. The client keeps no
        ''' record of the first attempt.
        ''' </summary>
        Public Function AddPrinter(ByVal request As lanvaVex.VC.AddPrinterRequest) As lanvaVex.VC.AddPrinterResponse Implements lanvaVex.VC.IVirtualClient.AddPrinter
            Return MyBase.Channel.AddPrinter(request)
        End Function
        
        ''' <summary>
        ''' The edit request is sent whole. Nothing here detects that another client changed the
        ''' printer since it was read.
        ''' </summary>
        Public Function EditPrinter(ByVal request As lanvaVex.VC.EditPrinterRequest) As lanvaVex.VC.EditPrinterResponse Implements lanvaVex.VC.IVirtualClient.EditPrinter
            Return MyBase.Channel.EditPrinter(request)
        End Function
        
        ''' <summary>
        ''' Shifts are listed fresh on every call. Changes made through AddWorkShift, EditWorkShift
        ''' or DeleteWorkShift appear only in replies requested after those calls returned.
        ''' </summary>
        Public Function GetWorkShifts(ByVal request As lanvaVex.VC.GetWorkShiftsRequest) As lanvaVex.VC.GetWorkShiftsResponse Implements lanvaVex.VC.IVirtualClient.GetWorkShifts
            Return MyBase.Channel.GetWorkShifts(request)
        End Function
        
        ''' <summary>
        ''' Nothing here confirms the shift existed before the request is sent. The reply, or a
        ''' fault, reports whatever the service decides.
        ''' </summary>
        Public Function DeleteWorkShift(ByVal request As lanvaVex.VC.DeleteWorkShiftRequest) As lanvaVex.VC.DeleteWorkShiftResponse Implements lanvaVex.VC.IVirtualClient.DeleteWorkShift
            Return MyBase.Channel.DeleteWorkShift(request)
        End Function
        
        ''' <summary>
        ''' The edit goes out as one request. If it fails, no part of it is applied by this class,
        ''' because this class applies nothing itself.
        ''' </summary>
        Public Function EditWorkShift(ByVal request As lanvaVex.VC.EditWorkShiftRequest) As lanvaVex.VC.EditWorkShiftResponse Implements lanvaVex.VC.IVirtualClient.EditWorkShift
            Return MyBase.Channel.EditWorkShift(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends a second add. Reading the shifts back first shows whether
        ''' the first attempt landed.
        ''' </summary>
        Public Function AddWorkShift(ByVal request As lanvaVex.VC.AddWorkShiftRequest) As lanvaVex.VC.AddWorkShiftResponse Implements lanvaVex.VC.IVirtualClient.AddWorkShift
            Return MyBase.Channel.AddWorkShift(request)
        End Function
        
        ''' <summary>
        ''' Messages are listed from the service each time. Marking one as read elsewhere shows up
        ''' here only in a later call.
        ''' </summary>
        Public Function GetAllMessages(ByVal request As lanvaVex.VC.GetAllMessagesRequest) As lanvaVex.VC.GetAllMessagesResponse Implements lanvaVex.VC.IVirtualClient.GetAllMessages
            Return MyBase.Channel.GetAllMessages(request)
        End Function
        
        ''' <summary>
        ''' MessageRead and ReadMsgAndKeep are separate operations with separate request types.
        ''' Switching between them changes which operation runs.
        ''' </summary>
        Public Function MessageRead(ByVal request As lanvaVex.VC.MessageReadRequest) As lanvaVex.VC.MessageReadResponse Implements lanvaVex.VC.IVirtualClient.MessageRead
            Return MyBase.Channel.MessageRead(request)
        End Function
        
        ''' <summary>
        ''' The scope of this call is set by the request and the service. This class adds no user or
        ''' message filter of its own.
        ''' </summary>
        Public Function MessageUnreadForAll(ByVal request As lanvaVex.VC.MessageUnreadForAllRequest) As lanvaVex.VC.MessageUnreadForAllResponse Implements lanvaVex.VC.IVirtualClient.MessageUnreadForAll
            Return MyBase.Channel.MessageUnreadForAll(request)
        End Function
        
        ''' <summary>
        ''' Like MessageUnreadForAll, this adds no filter here. The request decides what the service
        ''' acts on.
        ''' </summary>
        Public Function MessageDeleteForAll(ByVal request As lanvaVex.VC.MessageDeleteForAllRequest) As lanvaVex.VC.MessageDeleteForAllResponse Implements lanvaVex.VC.IVirtualClient.MessageDeleteForAll
            Return MyBase.Channel.MessageDeleteForAll(request)
        End Function
        
        ''' <summary>
        ''' This is a separate operation from MessageRead. This class does not choose between them
        ''' on the caller's behalf.
        ''' </summary>
        Public Function ReadMsgAndKeep(ByVal request As lanvaVex.VC.ReadMsgAndKeepRequest) As lanvaVex.VC.ReadMsgAndKeepResponse Implements lanvaVex.VC.IVirtualClient.ReadMsgAndKeep
            Return MyBase.Channel.ReadMsgAndKeep(request)
        End Function
        
        ''' <summary>
        ''' After a timeout it is unknown whether the message was deleted. GetAllMessages or
        ''' GetMessages shows the actual state.
        ''' </summary>
        Public Function DeleteMessage(ByVal request As lanvaVex.VC.DeleteMessageRequest) As lanvaVex.VC.DeleteMessageResponse Implements lanvaVex.VC.IVirtualClient.DeleteMessage
            Return MyBase.Channel.DeleteMessage(request)
        End Function
        
        ''' <summary>
        ''' A single preference is fetched per call. Reading many preferences one by one costs one
        ''' blocking round trip each, and getAllPrefsCollection exists as a separate operation.
        ''' </summary>
        Public Function getPreference(ByVal request As lanvaVex.VC.getPreferenceRequest) As lanvaVex.VC.getPreferenceResponse Implements lanvaVex.VC.IVirtualClient.getPreference
            Return MyBase.Channel.getPreference(request)
        End Function
        
        ''' <summary>
        ''' Resending after a timeout can deliver the message twice. This class attaches nothing
        ''' that would let the service recognise a resend.
        ''' </summary>
        Public Function SendMessage(ByVal request As lanvaVex.VC.SendMessageRequest) As lanvaVex.VC.SendMessageResponse Implements lanvaVex.VC.IVirtualClient.SendMessage
            Return MyBase.Channel.SendMessage(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent as set. No local preference value is updated, because this class stores
        ''' none.
        ''' </summary>
        Public Function EditDWPreference(ByVal request As lanvaVex.VC.EditDWPreferenceRequest) As lanvaVex.VC.EditDWPreferenceResponse Implements lanvaVex.VC.IVirtualClient.EditDWPreference
            Return MyBase.Channel.EditDWPreference(request)
        End Function
        
        ''' <summary>
        ''' Nothing here checks the requested length. Any range rule is applied by the service, and
        ''' a rejection returns either as a fault or inside the response.
        ''' </summary>
        Public Function ChangePinLength(ByVal request As lanvaVex.VC.ChangePinLengthRequest) As lanvaVex.VC.ChangePinLengthResponse Implements lanvaVex.VC.IVirtualClient.ChangePinLength
            Return MyBase.Channel.ChangePinLength(request)
        End Function
        
        Public Function priGet(ByVal request As lanvaVex.VC.priGetRequest) As lanvaVex.VC.priGetResponse Implements lanvaVex.VC.IVirtualClient.priGet
            Return MyBase.Channel.priGet(request)
        End Function
        
        ''' <summary>
        ''' Settings come back as the service reports them. This class loads nothing locally and
        ''' does not merge them with configuration on this machine.
        ''' </summary>
        Public Function getSettingsFromAddIns(ByVal request As lanvaVex.VC.getSettingsFromAddInsRequest) As lanvaVex.VC.getSettingsFromAddInsResponse Implements lanvaVex.VC.IVirtualClient.getSettingsFromAddIns
            Return MyBase.Channel.getSettingsFromAddIns(request)
        End Function
        
        ''' <summary>
        ''' Amounts arrive in the reply untouched. No rounding or currency handling happens in this
        ''' class.
        ''' </summary>
        Public Function getFastpayAmounts(ByVal request As lanvaVex.VC.getFastpayAmountsRequest) As lanvaVex.VC.getFastpayAmountsResponse Implements lanvaVex.VC.IVirtualClient.getFastpayAmounts
            Return MyBase.Channel.getFastpayAmounts(request)
        End Function
        
        ''' <summary>
        ''' The template list is fetched on every call. Nothing is remembered between calls.
        ''' </summary>
        Public Function getFastpayTemplates(ByVal request As lanvaVex.VC.getFastpayTemplatesRequest) As lanvaVex.VC.getFastpayTemplatesResponse Implements lanvaVex.VC.IVirtualClient.getFastpayTemplates
            Return MyBase.Channel.getFastpayTemplates(request)
        End Function
        
        ''' <summary>
        ''' Definitions are read fresh each time. After editLoggableEventDefinition or
        ''' incrementLoggableEventSchema returns, a new call reflects the change.
        ''' </summary>
        Public Function getLoggableEventDefinitions(ByVal request As lanvaVex.VC.getLoggableEventDefinitionsRequest) As lanvaVex.VC.getLoggableEventDefinitionsResponse Implements lanvaVex.VC.IVirtualClient.getLoggableEventDefinitions
            Return MyBase.Channel.getLoggableEventDefinitions(request)
        End Function
        
        ''' <summary>
        ''' The edit travels as one request. Nothing here compares it against the definitions the
        ''' caller last read.
        ''' </summary>
        Public Function editLoggableEventDefinition(ByVal request As lanvaVex.VC.editLoggableEventDefinitionRequest) As lanvaVex.VC.editLoggableEventDefinitionResponse Implements lanvaVex.VC.IVirtualClient.editLoggableEventDefinition
            Return MyBase.Channel.editLoggableEventDefinition(request)
        End Function
        
        ''' <summary>
        ''' Each call sends one increment request. A retry after a timeout can send a second one,
        ''' and the client cannot tell whether the first was applied.
        ''' </summary>
        Public Function incrementLoggableEventSchema(ByVal request As lanvaVex.VC.incrementLoggableEventSchemaRequest) As lanvaVex.VC.incrementLoggableEventSchemaResponse Implements lanvaVex.VC.IVirtualClient.incrementLoggableEventSchema
            Return MyBase.Channel.incrementLoggableEventSchema(request)
        End Function
        
        ''' <summary>
        ''' Nothing here checks for an existing user with the same details. Sending the request
        ''' twice asks the service twice, and any credentials it carries are protected only by the
        ''' binding's security settings.
        ''' </summary>
        Public Function AddUser(ByVal request As lanvaVex.VC.AddUserRequest) As lanvaVex.VC.AddUserResponse Implements lanvaVex.VC.IVirtualClient.AddUser
            Return MyBase.Channel.AddUser(request)
        End Function
        
        ''' <summary>
        ''' The discount list is requested on every call. The reply is not merged with GetDiscounts
        ''' or GetAllDiscountSets.
        ''' </summary>
        Public Function GetAllDiscountList(ByVal request As lanvaVex.VC.GetAllDiscountListRequest) As lanvaVex.VC.GetAllDiscountListResponse Implements lanvaVex.VC.IVirtualClient.GetAllDiscountList
            Return MyBase.Channel.GetAllDiscountList(request)
        End Function
        
        ''' <summary>
        ''' The reply lists the set's contents at the moment the service answers. Later add or clear
        ''' calls are not reflected in it.
        ''' </summary>
        Public Function GetDiscountSetContents(ByVal request As lanvaVex.VC.GetDiscountSetContentsRequest) As lanvaVex.VC.GetDiscountSetContentsResponse Implements lanvaVex.VC.IVirtualClient.GetDiscountSetContents
            Return MyBase.Channel.GetDiscountSetContents(request)
        End Function
        
        ''' <summary>
        ''' Rebuilding a set by clearing it and then adding entries takes several independent calls.
        ''' Nothing here rolls back earlier calls, so a failure partway leaves whatever state the
        ''' service reached by then.
        ''' </summary>
        Public Function clearDiscountSet(ByVal request As lanvaVex.VC.clearDiscountSetRequest) As lanvaVex.VC.clearDiscountSetResponse Implements lanvaVex.VC.IVirtualClient.clearDiscountSet
            Return MyBase.Channel.clearDiscountSet(request)
        End Function
        
        ''' <summary>
        ''' One entry is added per request. Adding ten discounts means ten blocking round trips, and
        ''' any of them can fail on its own.
        ''' </summary>
        Public Function addDiscountToDiscountSet(ByVal request As lanvaVex.VC.addDiscountToDiscountSetRequest) As lanvaVex.VC.addDiscountToDiscountSetResponse Implements lanvaVex.VC.IVirtualClient.addDiscountToDiscountSet
            Return MyBase.Channel.addDiscountToDiscountSet(request)
        End Function
        
        ''' <summary>
        ''' Each reorder is its own request. Several reorders in a row are not grouped, so a failure
        ''' in the middle leaves the order the earlier ones produced.
        ''' </summary>
        Public Function ReorderJob(ByVal request As lanvaVex.VC.ReorderJobRequest) As lanvaVex.VC.ReorderJobResponse Implements lanvaVex.VC.IVirtualClient.ReorderJob
            Return MyBase.Channel.ReorderJob(request)
        End Function
        
        ''' <summary>
        ''' When this is followed by LinkPrinterToJob calls to replace a job's printers, the
        ''' sequence is not atomic. If a later link fails, the earlier unlink has already been sent.
        ''' </summary>
        Public Function UnlinkAllPrintersFromJob(ByVal request As lanvaVex.VC.UnlinkAllPrintersFromJobRequest) As lanvaVex.VC.UnlinkAllPrintersFromJobResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllPrintersFromJob
            Return MyBase.Channel.UnlinkAllPrintersFromJob(request)
        End Function
        
        ''' <summary>
        ''' One link per request. A failure here does not undo an earlier UnlinkAllPrintersFromJob.
        ''' </summary>
        Public Function LinkPrinterToJob(ByVal request As lanvaVex.VC.LinkPrinterToJobRequest) As lanvaVex.VC.LinkPrinterToJobResponse Implements lanvaVex.VC.IVirtualClient.LinkPrinterToJob
            Return MyBase.Channel.LinkPrinterToJob(request)
        End Function
        
        ''' <summary>
        ''' This read reflects link changes only if sent after those calls returned.
        ''' </summary>
        Public Function GetPrintersForJob(ByVal request As lanvaVex.VC.GetPrintersForJobRequest) As lanvaVex.VC.GetPrintersForJobResponse Implements lanvaVex.VC.IVirtualClient.GetPrintersForJob
            Return MyBase.Channel.GetPrintersForJob(request)
        End Function
        
        ''' <summary>
        ''' Reasons are listed from the service each time. Adds and edits show up only in replies
        ''' requested afterwards.
        ''' </summary>
        Public Function GetAllReasons(ByVal request As lanvaVex.VC.GetAllReasonsRequest) As lanvaVex.VC.GetAllReasonsResponse Implements lanvaVex.VC.IVirtualClient.GetAllReasons
            Return MyBase.Channel.GetAllReasons(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add. Reading GetAllReasons first shows whether the
        ''' first attempt landed.
        ''' </summary>
        Public Function AddVoidReason(ByVal request As lanvaVex.VC.AddVoidReasonRequest) As lanvaVex.VC.AddVoidReasonResponse Implements lanvaVex.VC.IVirtualClient.AddVoidReason
            Return MyBase.Channel.AddVoidReason(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent whole, with no check against another client's concurrent change.
        ''' </summary>
        Public Function EditVoidReason(ByVal request As lanvaVex.VC.EditVoidReasonRequest) As lanvaVex.VC.EditVoidReasonResponse Implements lanvaVex.VC.IVirtualClient.EditVoidReason
            Return MyBase.Channel.EditVoidReason(request)
        End Function
        
        ''' <summary>
        ''' Adding a job and then linking it elsewhere takes separate calls. If a later link call
        ''' fails, the job added here stays on the service.
        ''' </summary>
        Public Function AddJob(ByVal request As lanvaVex.VC.AddJobRequest) As lanvaVex.VC.AddJobResponse Implements lanvaVex.VC.IVirtualClient.AddJob
            Return MyBase.Channel.AddJob(request)
        End Function
        
        ''' <summary>
        ''' The edit goes out as one request. This class applies nothing locally.
        ''' </summary>
        Public Function EditJob(ByVal request As lanvaVex.VC.EditJobRequest) As lanvaVex.VC.EditJobResponse Implements lanvaVex.VC.IVirtualClient.EditJob
            Return MyBase.Channel.EditJob(request)
        End Function
        
        ''' <summary>
        ''' The sheet is read fresh on every call, so a quantity set through setFreshItemQty appears
        ''' only in a later read.
        ''' </summary>
        Public Function GetFreshSheet(ByVal request As lanvaVex.VC.GetFreshSheetRequest) As lanvaVex.VC.GetFreshSheetResponse Implements lanvaVex.VC.IVirtualClient.GetFreshSheet
            Return MyBase.Channel.GetFreshSheet(request)
        End Function
        
        ''' <summary>
        ''' Clearing is one request. A timeout leaves it unknown whether the sheet was cleared.
        ''' </summary>
        Public Function ClearFreshSheet(ByVal request As lanvaVex.VC.ClearFreshSheetRequest) As lanvaVex.VC.ClearFreshSheetResponse Implements lanvaVex.VC.IVirtualClient.ClearFreshSheet
            Return MyBase.Channel.ClearFreshSheet(request)
        End Function
        
        ''' <summary>
        ''' The quantity is sent as given. No range check happens here, so zero or negative values
        ''' are judged only by the service.
        ''' </summary>
        Public Function setFreshItemQty(ByVal request As lanvaVex.VC.setFreshItemQtyRequest) As lanvaVex.VC.setFreshItemQtyResponse Implements lanvaVex.VC.IVirtualClient.setFreshItemQty
            Return MyBase.Channel.setFreshItemQty(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add request, and this class keeps no record of the
        ''' first.
        ''' </summary>
        Public Function AddDiscount(ByVal request As lanvaVex.VC.AddDiscountRequest) As lanvaVex.VC.AddDiscountResponse Implements lanvaVex.VC.IVirtualClient.AddDiscount
            Return MyBase.Channel.AddDiscount(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent whole. Links to items and price groups are changed through separate
        ''' members, not through this call.
        ''' </summary>
        Public Function EditDiscount(ByVal request As lanvaVex.VC.EditDiscountRequest) As lanvaVex.VC.EditDiscountResponse Implements lanvaVex.VC.IVirtualClient.EditDiscount
            Return MyBase.Channel.EditDiscount(request)
        End Function
        
        ''' <summary>
        ''' When paired with LinkItemToDiscount to replace a discount's items, the unlink and the
        ''' links are independent requests. A failure partway leaves the discount with only the
        ''' links already sent.
        ''' </summary>
        Public Function UnlinkAllItemsFromDiscount(ByVal request As lanvaVex.VC.UnlinkAllItemsFromDiscountRequest) As lanvaVex.VC.UnlinkAllItemsFromDiscountResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllItemsFromDiscount
            Return MyBase.Channel.UnlinkAllItemsFromDiscount(request)
        End Function
        
        ''' <summary>
        ''' The same caution applies as for UnlinkAllItemsFromDiscount. Price group links are
        ''' rebuilt one request at a time, with no rollback here.
        ''' </summary>
        Public Function UnlinkAllPriceGroupsFromDiscount(ByVal request As lanvaVex.VC.UnlinkAllPriceGroupsFromDiscountRequest) As lanvaVex.VC.UnlinkAllPriceGroupsFromDiscountResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllPriceGroupsFromDiscount
            Return MyBase.Channel.UnlinkAllPriceGroupsFromDiscount(request)
        End Function
        
        ''' <summary>
        ''' One item link per request. Linking many items costs one round trip each.
        ''' </summary>
        Public Function LinkItemToDiscount(ByVal request As lanvaVex.VC.LinkItemToDiscountRequest) As lanvaVex.VC.LinkItemToDiscountResponse Implements lanvaVex.VC.IVirtualClient.LinkItemToDiscount
            Return MyBase.Channel.LinkItemToDiscount(request)
        End Function
        
        ''' <summary>
        ''' One price group link per request, independent of any earlier unlink.
        ''' </summary>
        Public Function LinkPriceGroupToDiscount(ByVal request As lanvaVex.VC.LinkPriceGroupToDiscountRequest) As lanvaVex.VC.LinkPriceGroupToDiscountResponse Implements lanvaVex.VC.IVirtualClient.LinkPriceGroupToDiscount
            Return MyBase.Channel.LinkPriceGroupToDiscount(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects links as of this call. Send it after link or unlink calls have
        ''' returned to see their effect.
        ''' </summary>
        Public Function GetItemsForDiscount(ByVal request As lanvaVex.VC.GetItemsForDiscountRequest) As lanvaVex.VC.GetItemsForDiscountResponse Implements lanvaVex.VC.IVirtualClient.GetItemsForDiscount
            Return MyBase.Channel.GetItemsForDiscount(request)
        End Function
        
        ''' <summary>
        ''' GetPGForDiscount is the read counterpart for price group links. Nothing here expands or
        ''' explains the PG part of the name.
        ''' </summary>
        Public Function GetPGForDiscount(ByVal request As lanvaVex.VC.GetPGForDiscountRequest) As lanvaVex.VC.GetPGForDiscountResponse Implements lanvaVex.VC.IVirtualClient.GetPGForDiscount
            Return MyBase.Channel.GetPGForDiscount(request)
        End Function
        
        ''' <summary>
        ''' Unlinking everything and relinking is a sequence of separate calls. If the caller stops
        ''' partway, the printer keeps only what was relinked by then.
        ''' </summary>
        Public Function UnlinkAllChoicesFromPrinter(ByVal request As lanvaVex.VC.UnlinkAllChoicesFromPrinterRequest) As lanvaVex.VC.UnlinkAllChoicesFromPrinterResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllChoicesFromPrinter
            Return MyBase.Channel.UnlinkAllChoicesFromPrinter(request)
        End Function
        
        ''' <summary>
        ''' The same sequencing applies to items: the unlink is sent alone, and relinking follows as
        ''' separate requests.
        ''' </summary>
        Public Function UnlinkAllItemsFromPrinter(ByVal request As lanvaVex.VC.UnlinkAllItemsFromPrinterRequest) As lanvaVex.VC.UnlinkAllItemsFromPrinterResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllItemsFromPrinter
            Return MyBase.Channel.UnlinkAllItemsFromPrinter(request)
        End Function
        
        ''' <summary>
        ''' Jobs are unlinked in one request. Any relinking follows as separate calls with no
        ''' rollback between them.
        ''' </summary>
        Public Function UnlinkAllJobsFromPrinter(ByVal request As lanvaVex.VC.UnlinkAllJobsFromPrinterRequest) As lanvaVex.VC.UnlinkAllJobsFromPrinterResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllJobsFromPrinter
            Return MyBase.Channel.UnlinkAllJobsFromPrinter(request)
        End Function
        
        ''' <summary>
        ''' The edit applies to the set record only. Its contents are changed through
        ''' clearDiscountSet and addDiscountToDiscountSet.
        ''' </summary>
        Public Function EditDiscountSet(ByVal request As lanvaVex.VC.EditDiscountSetRequest) As lanvaVex.VC.EditDiscountSetResponse Implements lanvaVex.VC.IVirtualClient.EditDiscountSet
            Return MyBase.Channel.EditDiscountSet(request)
        End Function
        
        ''' <summary>
        ''' The lookup data is fetched on every call. This class keeps none of it for later use.
        ''' </summary>
        Public Function GetAllLookUp(ByVal request As lanvaVex.VC.GetAllLookUpRequest) As lanvaVex.VC.GetAllLookUpResponse Implements lanvaVex.VC.IVirtualClient.GetAllLookUp
            Return MyBase.Channel.GetAllLookUp(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add. GetAllTenderTypes shows whether the first
        ''' attempt landed.
        ''' </summary>
        Public Function AddTenderType(ByVal request As lanvaVex.VC.AddTenderTypeRequest) As lanvaVex.VC.AddTenderTypeResponse Implements lanvaVex.VC.IVirtualClient.AddTenderType
            Return MyBase.Channel.AddTenderType(request)
        End Function
        
        ''' <summary>
        ''' The name is read from the service per call and not remembered here.
        ''' </summary>
        Public Function GetRestaurantName(ByVal request As lanvaVex.VC.GetRestaurantNameRequest) As lanvaVex.VC.GetRestaurantNameResponse Implements lanvaVex.VC.IVirtualClient.GetRestaurantName
            Return MyBase.Channel.GetRestaurantName(request)
        End Function
        
        ''' <summary>
        ''' The reply is one message, so its size is capped by the binding's MaxReceivedMessageSize.
        ''' </summary>
        Public Function GetDSForReport(ByVal request As lanvaVex.VC.GetDSForReportRequest) As lanvaVex.VC.GetDSForReportResponse Implements lanvaVex.VC.IVirtualClient.GetDSForReport
            ' With the default buffered transfer mode, the whole data set is read into memory
            ' before this returns. Memory use rises with the report's size, and the calling thread
            ' waits for the full transfer.
            Return MyBase.Channel.GetDSForReport(request)
        End Function
        
        ''' <summary>
        ''' Adding the same report twice sends two requests. Whether that yields two entries is up
        ''' to the service.
        ''' </summary>
        Public Function addFavoriteReport(ByVal request As lanvaVex.VC.addFavoriteReportRequest) As lanvaVex.VC.addFavoriteReportResponse Implements lanvaVex.VC.IVirtualClient.addFavoriteReport
            Return MyBase.Channel.addFavoriteReport(request)
        End Function
        
        ''' <summary>
        ''' Deleting a set is one request. Links that other members created to the set are not
        ''' removed by this class.
        ''' </summary>
        Public Function DeleteDiscountSet(ByVal request As lanvaVex.VC.DeleteDiscountSetRequest) As lanvaVex.VC.DeleteDiscountSetResponse Implements lanvaVex.VC.IVirtualClient.DeleteDiscountSet
            Return MyBase.Channel.DeleteDiscountSet(request)
        End Function
        
        ''' <summary>
        ''' After a timeout it is unknown whether the set was deleted. Read the sets back before
        ''' retrying.
        ''' </summary>
        Public Function DeleteSectionSet(ByVal request As lanvaVex.VC.DeleteSectionSetRequest) As lanvaVex.VC.DeleteSectionSetResponse Implements lanvaVex.VC.IVirtualClient.DeleteSectionSet
            Return MyBase.Channel.DeleteSectionSet(request)
        End Function
        
        ''' <summary>
        ''' This is one request with no local cleanup, since this class stores no category data.
        ''' </summary>
        Public Function DeleteCategorySet(ByVal request As lanvaVex.VC.DeleteCategorySetRequest) As lanvaVex.VC.DeleteCategorySetResponse Implements lanvaVex.VC.IVirtualClient.DeleteCategorySet
            Return MyBase.Channel.DeleteCategorySet(request)
        End Function
        
        ''' <summary>
        ''' It removes a favourite by request only. Any list of favourites the caller kept must be
        ''' refreshed by the caller.
        ''' </summary>
        Public Function deleteFavoriteReport(ByVal request As lanvaVex.VC.deleteFavoriteReportRequest) As lanvaVex.VC.deleteFavoriteReportResponse Implements lanvaVex.VC.IVirtualClient.deleteFavoriteReport
            Return MyBase.Channel.deleteFavoriteReport(request)
        End Function
        
        ''' <summary>
        ''' This is a single revenue center read, distinct from GetAllRevenueCenters, with its own
        ''' request and response types.
        ''' </summary>
        Public Function GetRevCenter(ByVal request As lanvaVex.VC.GetRevCenterRequest) As lanvaVex.VC.GetRevCenterResponse Implements lanvaVex.VC.IVirtualClient.GetRevCenter
            Return MyBase.Channel.GetRevCenter(request)
        End Function
        
        ''' <summary>
        ''' The active list reflects the moment the service answered. Users clocking in or out
        ''' afterwards are not reflected.
        ''' </summary>
        Public Function GetActiveUsers(ByVal request As lanvaVex.VC.GetActiveUsersRequest) As lanvaVex.VC.GetActiveUsersResponse Implements lanvaVex.VC.IVirtualClient.GetActiveUsers
            Return MyBase.Channel.GetActiveUsers(request)
        End Function
        
        ''' <summary>
        ''' The daily report is fetched fresh on every call. Two calls on the same day can differ as
        ''' data changes.
        ''' </summary>
        Public Function GetDailyReport(ByVal request As lanvaVex.VC.GetDailyReportRequest) As lanvaVex.VC.GetDailyReportResponse Implements lanvaVex.VC.IVirtualClient.GetDailyReport
            Return MyBase.Channel.GetDailyReport(request)
        End Function
        
        ''' <summary>
        ''' The per-user report is a separate operation from GetDailyReport. Totals from the two are
        ''' not reconciled here.
        ''' </summary>
        Public Function GetUsersDailyReport(ByVal request As lanvaVex.VC.GetUsersDailyReportRequest) As lanvaVex.VC.GetUsersDailyReportResponse Implements lanvaVex.VC.IVirtualClient.GetUsersDailyReport
            Return MyBase.Channel.GetUsersDailyReport(request)
        End Function
        
        ''' <summary>
        ''' GetAllUsers and GetUsers are separate operations with their own request types. This
        ''' class does not derive one reply from the other.
        ''' </summary>
        Public Function GetAllUsers(ByVal request As lanvaVex.VC.GetAllUsersRequest) As lanvaVex.VC.GetAllUsersResponse Implements lanvaVex.VC.IVirtualClient.GetAllUsers
            Return MyBase.Channel.GetAllUsers(request)
        End Function
        
        ''' <summary>
        ''' The reply is returned as received. Nothing here cross-checks it against getJobsForUser.
        ''' </summary>
        Public Function GetJobedUsers(ByVal request As lanvaVex.VC.GetJobedUsersRequest) As lanvaVex.VC.GetJobedUsersResponse Implements lanvaVex.VC.IVirtualClient.GetJobedUsers
            Return MyBase.Channel.GetJobedUsers(request)
        End Function
        
        ''' <summary>
        ''' The template is read per call. Changes saved through saveSecurityTemplateSettings appear
        ''' only in reads made afterwards.
        ''' </summary>
        Public Function GetSecurityTemplate(ByVal request As lanvaVex.VC.GetSecurityTemplateRequest) As lanvaVex.VC.GetSecurityTemplateResponse Implements lanvaVex.VC.IVirtualClient.GetSecurityTemplate
            Return MyBase.Channel.GetSecurityTemplate(request)
        End Function
        
        ''' <summary>
        ''' The list of functions comes from the service each time and is not cached.
        ''' </summary>
        Public Function getPinApplicableFunctions(ByVal request As lanvaVex.VC.getPinApplicableFunctionsRequest) As lanvaVex.VC.getPinApplicableFunctionsResponse Implements lanvaVex.VC.IVirtualClient.getPinApplicableFunctions
            Return MyBase.Channel.getPinApplicableFunctions(request)
        End Function
        
        ''' <summary>
        ''' Settings are saved in one request. Nothing here checks them beforehand, and a rejection
        ''' arrives as a fault or inside the response.
        ''' </summary>
        Public Function saveSecurityTemplateSettings(ByVal request As lanvaVex.VC.saveSecurityTemplateSettingsRequest) As lanvaVex.VC.saveSecurityTemplateSettingsResponse Implements lanvaVex.VC.IVirtualClient.saveSecurityTemplateSettings
            Return MyBase.Channel.saveSecurityTemplateSettings(request)
        End Function
        
        ''' <summary>
        ''' Replacing a user's jobs by unlinking them and then calling LinkJobToUser per job is not
        ''' atomic. A failure partway leaves only the links already sent.
        ''' </summary>
        Public Function UnlinkJobsFromUser(ByVal request As lanvaVex.VC.UnlinkJobsFromUserRequest) As lanvaVex.VC.UnlinkJobsFromUserResponse Implements lanvaVex.VC.IVirtualClient.UnlinkJobsFromUser
            Return MyBase.Channel.UnlinkJobsFromUser(request)
        End Function
        
        ''' <summary>
        ''' One link per request, independent of any earlier UnlinkJobsFromUser.
        ''' </summary>
        Public Function LinkJobToUser(ByVal request As lanvaVex.VC.LinkJobToUserRequest) As lanvaVex.VC.LinkJobToUserResponse Implements lanvaVex.VC.IVirtualClient.LinkJobToUser
            Return MyBase.Channel.LinkJobToUser(request)
        End Function
        
        ''' <summary>
        ''' The drawer report is fetched fresh and is not merged with getDrawerRemovals.
        ''' </summary>
        Public Function getDrawersDailyReport(ByVal request As lanvaVex.VC.getDrawersDailyReportRequest) As lanvaVex.VC.getDrawersDailyReportResponse Implements lanvaVex.VC.IVirtualClient.getDrawersDailyReport
            Return MyBase.Channel.getDrawersDailyReport(request)
        End Function
        
        ''' <summary>
        ''' This read reflects job links only if sent after those link calls returned.
        ''' </summary>
        Public Function getJobsForUser(ByVal request As lanvaVex.VC.getJobsForUserRequest) As lanvaVex.VC.getJobsForUserResponse Implements lanvaVex.VC.IVirtualClient.getJobsForUser
            Return MyBase.Channel.getJobsForUser(request)
        End Function
        
        ''' <summary>
        ''' Settings are read per call. Link and unlink calls made afterwards are not reflected in
        ''' this reply.
        ''' </summary>
        Public Function getSecuritySettingsForUser(ByVal request As lanvaVex.VC.getSecuritySettingsForUserRequest) As lanvaVex.VC.getSecuritySettingsForUserResponse Implements lanvaVex.VC.IVirtualClient.getSecuritySettingsForUser
            Return MyBase.Channel.getSecuritySettingsForUser(request)
        End Function
        
        ''' <summary>
        ''' The display name comes from the service. Nothing is looked up or formatted locally.
        ''' </summary>
        Public Function getGetDisplayNameOfSecurity(ByVal request As lanvaVex.VC.getGetDisplayNameOfSecurityRequest) As lanvaVex.VC.getGetDisplayNameOfSecurityResponse Implements lanvaVex.VC.IVirtualClient.getGetDisplayNameOfSecurity
            Return MyBase.Channel.getGetDisplayNameOfSecurity(request)
        End Function
        
        ''' <summary>
        ''' One setting is linked per request. Granting several settings takes several round trips.
        ''' </summary>
        Public Function LinkSecSettingToUser(ByVal request As lanvaVex.VC.LinkSecSettingToUserRequest) As lanvaVex.VC.LinkSecSettingToUserResponse Implements lanvaVex.VC.IVirtualClient.LinkSecSettingToUser
            Return MyBase.Channel.LinkSecSettingToUser(request)
        End Function
        
        ''' <summary>
        ''' After a timeout it is unknown whether the setting was removed.
        ''' getSecuritySettingsForUser shows the actual state.
        ''' </summary>
        Public Function UnlinkSecSettingFromUser(ByVal request As lanvaVex.VC.UnlinkSecSettingFromUserRequest) As lanvaVex.VC.UnlinkSecSettingFromUserResponse Implements lanvaVex.VC.IVirtualClient.UnlinkSecSettingFromUser
            Return MyBase.Channel.UnlinkSecSettingFromUser(request)
        End Function
        
        ''' <summary>
        ''' The edit goes out whole. Nothing here detects another client's concurrent change to the
        ''' same user.
        ''' </summary>
        Public Function EditUser(ByVal request As lanvaVex.VC.EditUserRequest) As lanvaVex.VC.EditUserResponse Implements lanvaVex.VC.IVirtualClient.EditUser
            Return MyBase.Channel.EditUser(request)
        End Function
        
        ''' <summary>
        ''' When used with LinkJobToRevCenter to replace the links, the calls are independent, and a
        ''' failure partway is not rolled back.
        ''' </summary>
        Public Function UnlinkJobsFromRevCenter(ByVal request As lanvaVex.VC.UnlinkJobsFromRevCenterRequest) As lanvaVex.VC.UnlinkJobsFromRevCenterResponse Implements lanvaVex.VC.IVirtualClient.UnlinkJobsFromRevCenter
            Return MyBase.Channel.UnlinkJobsFromRevCenter(request)
        End Function
        
        ''' <summary>
        ''' One link per request. A failure does not undo an earlier UnlinkJobsFromRevCenter.
        ''' </summary>
        Public Function LinkJobToRevCenter(ByVal request As lanvaVex.VC.LinkJobToRevCenterRequest) As lanvaVex.VC.LinkJobToRevCenterResponse Implements lanvaVex.VC.IVirtualClient.LinkJobToRevCenter
            Return MyBase.Channel.LinkJobToRevCenter(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects the area set's jobs as of this call.
        ''' </summary>
        Public Function GetJobsInAreaSet(ByVal request As lanvaVex.VC.GetJobsInAreaSetRequest) As lanvaVex.VC.GetJobsInAreaSetResponse Implements lanvaVex.VC.IVirtualClient.GetJobsInAreaSet
            Return MyBase.Channel.GetJobsInAreaSet(request)
        End Function
        
        ''' <summary>
        ''' Unlinking sections and adding them back are separate requests. The set is only as
        ''' complete as the last successful call.
        ''' </summary>
        Public Function UnlinkSectionsFromAreaSet(ByVal request As lanvaVex.VC.UnlinkSectionsFromAreaSetRequest) As lanvaVex.VC.UnlinkSectionsFromAreaSetResponse Implements lanvaVex.VC.IVirtualClient.UnlinkSectionsFromAreaSet
            Return MyBase.Channel.UnlinkSectionsFromAreaSet(request)
        End Function
        
        ''' <summary>
        ''' UnMapJobsFromAreaSet and AddJobToAreaSet are separate operations. Rebuilding the mapping
        ''' takes one request per step.
        ''' </summary>
        Public Function UnMapJobsFromAreaSet(ByVal request As lanvaVex.VC.UnMapJobsFromAreaSetRequest) As lanvaVex.VC.UnMapJobsFromAreaSetResponse Implements lanvaVex.VC.IVirtualClient.UnMapJobsFromAreaSet
            Return MyBase.Channel.UnMapJobsFromAreaSet(request)
        End Function
        
        ''' <summary>
        ''' One area per request. A retry after a timeout sends another add.
        ''' </summary>
        Public Function AddAreaToAreaSet(ByVal request As lanvaVex.VC.AddAreaToAreaSetRequest) As lanvaVex.VC.AddAreaToAreaSetResponse Implements lanvaVex.VC.IVirtualClient.AddAreaToAreaSet
            Return MyBase.Channel.AddAreaToAreaSet(request)
        End Function
        
        ''' <summary>
        ''' One job per request, independent of any earlier UnMapJobsFromAreaSet.
        ''' </summary>
        Public Function AddJobToAreaSet(ByVal request As lanvaVex.VC.AddJobToAreaSetRequest) As lanvaVex.VC.AddJobToAreaSetResponse Implements lanvaVex.VC.IVirtualClient.AddJobToAreaSet
            Return MyBase.Channel.AddJobToAreaSet(request)
        End Function
        
        ''' <summary>
        ''' Adding a set and filling it takes separate calls. A set added here stays even if later
        ''' calls fail.
        ''' </summary>
        Public Function AddSectionSet(ByVal request As lanvaVex.VC.AddSectionSetRequest) As lanvaVex.VC.AddSectionSetResponse Implements lanvaVex.VC.IVirtualClient.AddSectionSet
            Return MyBase.Channel.AddSectionSet(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent whole, with no check against the caller's last read.
        ''' </summary>
        Public Function EditSectionSet(ByVal request As lanvaVex.VC.EditSectionSetRequest) As lanvaVex.VC.EditSectionSetResponse Implements lanvaVex.VC.IVirtualClient.EditSectionSet
            Return MyBase.Channel.EditSectionSet(request)
        End Function
        
        ''' <summary>
        ''' GetAllTenderTypes, GetTenderTypes and GetFinancialTenderTypeList are separate
        ''' operations. Their replies are not interchangeable.
        ''' </summary>
        Public Function GetAllTenderTypes(ByVal request As lanvaVex.VC.GetAllTenderTypesRequest) As lanvaVex.VC.GetAllTenderTypesResponse Implements lanvaVex.VC.IVirtualClient.GetAllTenderTypes
            Return MyBase.Channel.GetAllTenderTypes(request)
        End Function
        
        ''' <summary>
        ''' The set list is fetched on every call and not remembered.
        ''' </summary>
        Public Function GetAllDiscountSets(ByVal request As lanvaVex.VC.GetAllDiscountSetsRequest) As lanvaVex.VC.GetAllDiscountSetsResponse Implements lanvaVex.VC.IVirtualClient.GetAllDiscountSets
            Return MyBase.Channel.GetAllDiscountSets(request)
        End Function
        
        ''' <summary>
        ''' This read reflects tender type links only after those link calls have returned.
        ''' </summary>
        Public Function GetJobsForTenderType(ByVal request As lanvaVex.VC.GetJobsForTenderTypeRequest) As lanvaVex.VC.GetJobsForTenderTypeResponse Implements lanvaVex.VC.IVirtualClient.GetJobsForTenderType
            Return MyBase.Channel.GetJobsForTenderType(request)
        End Function
        
        ''' <summary>
        ''' Replacing links by unlinking and then relinking is a sequence of independent requests
        ''' with no rollback here.
        ''' </summary>
        Public Function UnlinkJobsFromTenderType(ByVal request As lanvaVex.VC.UnlinkJobsFromTenderTypeRequest) As lanvaVex.VC.UnlinkJobsFromTenderTypeResponse Implements lanvaVex.VC.IVirtualClient.UnlinkJobsFromTenderType
            Return MyBase.Channel.UnlinkJobsFromTenderType(request)
        End Function
        
        ''' <summary>
        ''' One link per request. A failure does not undo an earlier UnlinkJobsFromTenderType.
        ''' </summary>
        Public Function LinkJobToTenderType(ByVal request As lanvaVex.VC.LinkJobToTenderTypeRequest) As lanvaVex.VC.LinkJobToTenderTypeResponse Implements lanvaVex.VC.IVirtualClient.LinkJobToTenderType
            Return MyBase.Channel.LinkJobToTenderType(request)
        End Function
        
        ''' <summary>
        ''' The reply lists links as of this call.
        ''' </summary>
        Public Function GetJobsForDiscounts(ByVal request As lanvaVex.VC.GetJobsForDiscountsRequest) As lanvaVex.VC.GetJobsForDiscountsResponse Implements lanvaVex.VC.IVirtualClient.GetJobsForDiscounts
            Return MyBase.Channel.GetJobsForDiscounts(request)
        End Function
        
        ''' <summary>
        ''' The same non-atomic sequencing applies as for the other unlink-then-link pairs in this
        ''' class.
        ''' </summary>
        Public Function UnlinkJobsFromDiscountSet(ByVal request As lanvaVex.VC.UnlinkJobsFromDiscountSetRequest) As lanvaVex.VC.UnlinkJobsFromDiscountSetResponse Implements lanvaVex.VC.IVirtualClient.UnlinkJobsFromDiscountSet
            Return MyBase.Channel.UnlinkJobsFromDiscountSet(request)
        End Function
        
        ''' <summary>
        ''' One link per request, independent of any earlier UnlinkJobsFromDiscountSet.
        ''' </summary>
        Public Function LinkJobToDiscountSet(ByVal request As lanvaVex.VC.LinkJobToDiscountSetRequest) As lanvaVex.VC.LinkJobToDiscountSetResponse Implements lanvaVex.VC.IVirtualClient.LinkJobToDiscountSet
            Return MyBase.Channel.LinkJobToDiscountSet(request)
        End Function
        
        ''' <summary>
        ''' The report list comes from the service each time. Nothing is stored locally.
        ''' </summary>
        Public Function GetFlexReports(ByVal request As lanvaVex.VC.GetFlexReportsRequest) As lanvaVex.VC.GetFlexReportsResponse Implements lanvaVex.VC.IVirtualClient.GetFlexReports
            Return MyBase.Channel.GetFlexReports(request)
        End Function
        
        ''' <summary>
        ''' The reply is one message, so its size is capped by the binding's MaxReceivedMessageSize.
        ''' </summary>
        Public Function GetDSforFlexReport(ByVal request As lanvaVex.VC.GetDSforFlexReportRequest) As lanvaVex.VC.GetDSforFlexReportResponse Implements lanvaVex.VC.IVirtualClient.GetDSforFlexReport
            ' The reply is complete only when this method returns. If the transfer fails midway,
            ' the caller gets an exception, not a partial data set.
            Return MyBase.Channel.GetDSforFlexReport(request)
        End Function
        
        ''' <summary>
        ''' GetAllReports and GetFlexReports are separate operations with separate request types.
        ''' </summary>
        Public Function GetAllReports(ByVal request As lanvaVex.VC.GetAllReportsRequest) As lanvaVex.VC.GetAllReportsResponse Implements lanvaVex.VC.IVirtualClient.GetAllReports
            Return MyBase.Channel.GetAllReports(request)
        End Function
        
        ''' <summary>
        ''' A single report is fetched per call. Fetching several costs one round trip each.
        ''' </summary>
        Public Function GetSingleReport(ByVal request As lanvaVex.VC.GetSingleReportRequest) As lanvaVex.VC.GetSingleReportResponse Implements lanvaVex.VC.IVirtualClient.GetSingleReport
            Return MyBase.Channel.GetSingleReport(request)
        End Function
        
        ''' <summary>
        ''' No file is opened on this machine. The request only travels to the service, so any path
        ''' it carries is resolved there.
        ''' </summary>
        Public Function GetHTMLFromFile(ByVal request As lanvaVex.VC.GetHTMLFromFileRequest) As lanvaVex.VC.GetHTMLFromFileResponse Implements lanvaVex.VC.IVirtualClient.GetHTMLFromFile
            ' The returned content is passed through unchanged. Anything that displays it on this
            ' side shows exactly what the service put in it.
            Return MyBase.Channel.GetHTMLFromFile(request)
        End Function
        
        ''' <summary>
        ''' The whole reply arrives as one message and must fit the binding's
        ''' MaxReceivedMessageSize. With the standard bindings that quota defaults to 65536 bytes. A
        ''' larger reply fails on this side with a CommunicationException even though the service
        ''' completed the work, and the client is left faulted.
        ''' </summary>
        Public Function GetReportHtml(ByVal request As lanvaVex.VC.GetReportHtmlRequest) As lanvaVex.VC.GetReportHtmlResponse Implements lanvaVex.VC.IVirtualClient.GetReportHtml
            ' For example, an 80,000-byte reply fails against the default quota of 65536. Raising
            ' MaxReceivedMessageSize above 80,000, and on some bindings the reader quotas such as
            ' MaxStringContentLength, before the client opens lets it through.
            Return MyBase.Channel.GetReportHtml(request)
        End Function
        
        ''' <summary>
        ''' The reply is bounded by the same MaxReceivedMessageSize limit as GetReportHtml.
        ''' </summary>
        Public Function GetReportXlsx(ByVal request As lanvaVex.VC.GetReportXlsxRequest) As lanvaVex.VC.GetReportXlsxResponse Implements lanvaVex.VC.IVirtualClient.GetReportXlsx
            ' If the workbook comes back as a byte array under a text encoder, it travels
            ' base64-encoded, which adds about a third. A 60,000-byte workbook then needs about
            ' 80,000 bytes of message, already above the 65536 default.
            Return MyBase.Channel.GetReportXlsx(request)
        End Function
        
        ''' <summary>
        ''' The reply is bounded by the same MaxReceivedMessageSize limit as GetReportHtml.
        ''' </summary>
        Public Function GetReportCSV(ByVal request As lanvaVex.VC.GetReportCSVRequest) As lanvaVex.VC.GetReportCSVResponse Implements lanvaVex.VC.IVirtualClient.GetReportCSV
            ' A CSV reply grows with its rows. The whole file must fit one message, since nothing
            ' here pages through it.
            Return MyBase.Channel.GetReportCSV(request)
        End Function
        
        ''' <summary>
        ''' The reply is bounded by the same MaxReceivedMessageSize limit as GetReportHtml.
        ''' </summary>
        Public Function GetReportPDF(ByVal request As lanvaVex.VC.GetReportPDFRequest) As lanvaVex.VC.GetReportPDFResponse Implements lanvaVex.VC.IVirtualClient.GetReportPDF
            ' The base64 growth described for GetReportXlsx applies if the document arrives as
            ' bytes under a text encoder.
            Return MyBase.Channel.GetReportPDF(request)
        End Function
        
        ''' <summary>
        ''' The reply is bounded by the same MaxReceivedMessageSize limit as GetReportHtml.
        ''' </summary>
        Public Function GetReportRTF(ByVal request As lanvaVex.VC.GetReportRTFRequest) As lanvaVex.VC.GetReportRTFResponse Implements lanvaVex.VC.IVirtualClient.GetReportRTF
            ' The RTF output is one reply, with no streaming or chunking in this class.
            Return MyBase.Channel.GetReportRTF(request)
        End Function
        
        ''' <summary>
        ''' Adding a set and then filling it with addDiscountToDiscountSet are separate requests.
        ''' The new set stays even if filling it fails.
        ''' </summary>
        Public Function AddDiscountSet(ByVal request As lanvaVex.VC.AddDiscountSetRequest) As lanvaVex.VC.AddDiscountSetResponse Implements lanvaVex.VC.IVirtualClient.AddDiscountSet
            Return MyBase.Channel.AddDiscountSet(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects links as of this call. Send it after LinkItemGroupToCourse or
        ''' UnlinkItemGroupFromCourse have returned.
        ''' </summary>
        Public Function GetItemGroupsForCourse(ByVal request As lanvaVex.VC.GetItemGroupsForCourseRequest) As lanvaVex.VC.GetItemGroupsForCourseResponse Implements lanvaVex.VC.IVirtualClient.GetItemGroupsForCourse
            Return MyBase.Channel.GetItemGroupsForCourse(request)
        End Function
        
        ''' <summary>
        ''' Courses are listed fresh on every call.
        ''' </summary>
        Public Function GetAllCourses(ByVal request As lanvaVex.VC.GetAllCoursesRequest) As lanvaVex.VC.GetAllCoursesResponse Implements lanvaVex.VC.IVirtualClient.GetAllCourses
            Return MyBase.Channel.GetAllCourses(request)
        End Function
        
        ''' <summary>
        ''' Unlinking and later linking are independent requests. A failure between them is not
        ''' rolled back here.
        ''' </summary>
        Public Function UnlinkCourseGroupFromCourse(ByVal request As lanvaVex.VC.UnlinkCourseGroupFromCourseRequest) As lanvaVex.VC.UnlinkCourseGroupFromCourseResponse Implements lanvaVex.VC.IVirtualClient.UnlinkCourseGroupFromCourse
            Return MyBase.Channel.UnlinkCourseGroupFromCourse(request)
        End Function
        
        ''' <summary>
        ''' One link per request. LinkCourseToCourseGroup and UnlinkCourseGroupFromCourse are
        ''' separate operations with their own request types.
        ''' </summary>
        Public Function LinkCourseToCourseGroup(ByVal request As lanvaVex.VC.LinkCourseToCourseGroupRequest) As lanvaVex.VC.LinkCourseToCourseGroupResponse Implements lanvaVex.VC.IVirtualClient.LinkCourseToCourseGroup
            Return MyBase.Channel.LinkCourseToCourseGroup(request)
        End Function
        
        ''' <summary>
        ''' It removes an item group link in one request. After a timeout, read the course's groups
        ''' back before retrying.
        ''' </summary>
        Public Function UnlinkItemGroupFromCourse(ByVal request As lanvaVex.VC.UnlinkItemGroupFromCourseRequest) As lanvaVex.VC.UnlinkItemGroupFromCourseResponse Implements lanvaVex.VC.IVirtualClient.UnlinkItemGroupFromCourse
            Return MyBase.Channel.UnlinkItemGroupFromCourse(request)
        End Function
        
        ''' <summary>
        ''' One item group per request. Linking many groups costs one round trip each.
        ''' </summary>
        Public Function LinkItemGroupToCourse(ByVal request As lanvaVex.VC.LinkItemGroupToCourseRequest) As lanvaVex.VC.LinkItemGroupToCourseResponse Implements lanvaVex.VC.IVirtualClient.LinkItemGroupToCourse
            Return MyBase.Channel.LinkItemGroupToCourse(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add. GetAllCourses shows whether the first attempt
        ''' landed.
        ''' </summary>
        Public Function AddCourse(ByVal request As lanvaVex.VC.AddCourseRequest) As lanvaVex.VC.AddCourseResponse Implements lanvaVex.VC.IVirtualClient.AddCourse
            Return MyBase.Channel.AddCourse(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent whole. Links are changed through the link and unlink members, not here.
        ''' </summary>
        Public Function EditCourse(ByVal request As lanvaVex.VC.EditCourseRequest) As lanvaVex.VC.EditCourseResponse Implements lanvaVex.VC.IVirtualClient.EditCourse
            Return MyBase.Channel.EditCourse(request)
        End Function
        
        ''' <summary>
        ''' Adding a group and filling it are separate requests. The group stays even if later calls
        ''' fail.
        ''' </summary>
        Public Function AddCourseGroup(ByVal request As lanvaVex.VC.AddCourseGroupRequest) As lanvaVex.VC.AddCourseGroupResponse Implements lanvaVex.VC.IVirtualClient.AddCourseGroup
            Return MyBase.Channel.AddCourseGroup(request)
        End Function
        
        ''' <summary>
        ''' The edit goes out as one request, with no check against another client's change.
        ''' </summary>
        Public Function EditCourseGroup(ByVal request As lanvaVex.VC.EditCourseGroupRequest) As lanvaVex.VC.EditCourseGroupResponse Implements lanvaVex.VC.IVirtualClient.EditCourseGroup
            Return MyBase.Channel.EditCourseGroup(request)
        End Function
        
        ''' <summary>
        ''' Course groups are listed fresh each call.
        ''' </summary>
        Public Function GetAllCourseGroups(ByVal request As lanvaVex.VC.GetAllCourseGroupsRequest) As lanvaVex.VC.GetAllCourseGroupsResponse Implements lanvaVex.VC.IVirtualClient.GetAllCourseGroups
            Return MyBase.Channel.GetAllCourseGroups(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects membership as of this call.
        ''' </summary>
        Public Function GetCoursesInCourseGroup(ByVal request As lanvaVex.VC.GetCoursesInCourseGroupRequest) As lanvaVex.VC.GetCoursesInCourseGroupResponse Implements lanvaVex.VC.IVirtualClient.GetCoursesInCourseGroup
            Return MyBase.Channel.GetCoursesInCourseGroup(request)
        End Function
        
        ''' <summary>
        ''' This is a separate operation from GetItemGroupsForCourse. The two replies are not merged
        ''' here.
        ''' </summary>
        Public Function GetItemGroupsForCourseGroup(ByVal request As lanvaVex.VC.GetItemGroupsForCourseGroupRequest) As lanvaVex.VC.GetItemGroupsForCourseGroupResponse Implements lanvaVex.VC.IVirtualClient.GetItemGroupsForCourseGroup
            Return MyBase.Channel.GetItemGroupsForCourseGroup(request)
        End Function
        
        ''' <summary>
        ''' Unlinking courses and relinking them are independent requests. Nothing here groups them.
        ''' </summary>
        Public Function UnlinkCoursesFromCourseGroup(ByVal request As lanvaVex.VC.UnlinkCoursesFromCourseGroupRequest) As lanvaVex.VC.UnlinkCoursesFromCourseGroupResponse Implements lanvaVex.VC.IVirtualClient.UnlinkCoursesFromCourseGroup
            Return MyBase.Channel.UnlinkCoursesFromCourseGroup(request)
        End Function
        
        ''' <summary>
        ''' One unlink per request. After a timeout, read back before retrying.
        ''' </summary>
        Public Function UnlinkItemGroupFromCourseGroup(ByVal request As lanvaVex.VC.UnlinkItemGroupFromCourseGroupRequest) As lanvaVex.VC.UnlinkItemGroupFromCourseGroupResponse Implements lanvaVex.VC.IVirtualClient.UnlinkItemGroupFromCourseGroup
            Return MyBase.Channel.UnlinkItemGroupFromCourseGroup(request)
        End Function
        
        ''' <summary>
        ''' One item group per request, independent of any earlier unlink.
        ''' </summary>
        Public Function LinkItemGroupToCourseGroup(ByVal request As lanvaVex.VC.LinkItemGroupToCourseGroupRequest) As lanvaVex.VC.LinkItemGroupToCourseGroupResponse Implements lanvaVex.VC.IVirtualClient.LinkItemGroupToCourseGroup
            Return MyBase.Channel.LinkItemGroupToCourseGroup(request)
        End Function
        
        ''' <summary>
        ''' GetAllRevenueCenters and GetRevCenter are separate operations with their own request
        ''' types.
        ''' </summary>
        Public Function GetAllRevenueCenters(ByVal request As lanvaVex.VC.GetAllRevenueCentersRequest) As lanvaVex.VC.GetAllRevenueCentersResponse Implements lanvaVex.VC.IVirtualClient.GetAllRevenueCenters
            Return MyBase.Channel.GetAllRevenueCenters(request)
        End Function
        
        ''' <summary>
        ''' Area sets are listed fresh each call.
        ''' </summary>
        Public Function GetAllAreaSets(ByVal request As lanvaVex.VC.GetAllAreaSetsRequest) As lanvaVex.VC.GetAllAreaSetsResponse Implements lanvaVex.VC.IVirtualClient.GetAllAreaSets
            Return MyBase.Channel.GetAllAreaSets(request)
        End Function
        
        ''' <summary>
        ''' Contents are returned as of this call. Later add or unlink requests are not reflected.
        ''' </summary>
        Public Function GetAreaSetContents(ByVal request As lanvaVex.VC.GetAreaSetContentsRequest) As lanvaVex.VC.GetAreaSetContentsResponse Implements lanvaVex.VC.IVirtualClient.GetAreaSetContents
            Return MyBase.Channel.GetAreaSetContents(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add request.
        ''' </summary>
        Public Function AddRevenueCenter(ByVal request As lanvaVex.VC.AddRevenueCenterRequest) As lanvaVex.VC.AddRevenueCenterResponse Implements lanvaVex.VC.IVirtualClient.AddRevenueCenter
            Return MyBase.Channel.AddRevenueCenter(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent whole, with no local copy updated.
        ''' </summary>
        Public Function EditRevenueCenter(ByVal request As lanvaVex.VC.EditRevenueCenterRequest) As lanvaVex.VC.EditRevenueCenterResponse Implements lanvaVex.VC.IVirtualClient.EditRevenueCenter
            Return MyBase.Channel.EditRevenueCenter(request)
        End Function
        
        ''' <summary>
        ''' Area data and area layout are edited by separate operations. A change to both takes two
        ''' requests that can fail independently.
        ''' </summary>
        Public Function EditTableArea(ByVal request As lanvaVex.VC.EditTableAreaRequest) As lanvaVex.VC.EditTableAreaResponse Implements lanvaVex.VC.IVirtualClient.EditTableArea
            Return MyBase.Channel.EditTableArea(request)
        End Function
        
        ''' <summary>
        ''' Layout edits are separate from EditTableArea. Failing here leaves any earlier area edit
        ''' in place.
        ''' </summary>
        Public Function EditTableAreaLayout(ByVal request As lanvaVex.VC.EditTableAreaLayoutRequest) As lanvaVex.VC.EditTableAreaLayoutResponse Implements lanvaVex.VC.IVirtualClient.EditTableAreaLayout
            Return MyBase.Channel.EditTableAreaLayout(request)
        End Function
        
        ''' <summary>
        ''' Whatever address the request names is passed to the service as is. This machine fetches
        ''' nothing for it.
        ''' </summary>
        Public Function EditTableAreaBackgroundByURL(ByVal request As lanvaVex.VC.EditTableAreaBackgroundByURLRequest) As lanvaVex.VC.EditTableAreaBackgroundByURLResponse Implements lanvaVex.VC.IVirtualClient.EditTableAreaBackgroundByURL
            Return MyBase.Channel.EditTableAreaBackgroundByURL(request)
        End Function
        
        ''' <summary>
        ''' Whatever the request holds is sent as a single message. Its size is limited by the
        ''' service's receive quota, which this client cannot raise.
        ''' </summary>
        Public Function EditTableAreaBackgroundByBase64String(ByVal request As lanvaVex.VC.EditTableAreaBackgroundByBase64StringRequest) As lanvaVex.VC.EditTableAreaBackgroundByBase64StringResponse Implements lanvaVex.VC.IVirtualClient.EditTableAreaBackgroundByBase64String
            ' If the request carries base64 text, it holds about four characters per three bytes.
            ' A 48,000-byte image then becomes 64,000 characters before the rest of the message is
            ' counted.
            Return MyBase.Channel.EditTableAreaBackgroundByBase64String(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add. Linking the new area to a revenue center is a
        ''' separate call.
        ''' </summary>
        Public Function addTableArea(ByVal request As lanvaVex.VC.addTableAreaRequest) As lanvaVex.VC.addTableAreaResponse Implements lanvaVex.VC.IVirtualClient.addTableArea
            Return MyBase.Channel.addTableArea(request)
        End Function
        
        ''' <summary>
        ''' Unlinking and relinking are independent requests with no rollback in this class.
        ''' </summary>
        Public Function UnlinkTableAreaFromRevCenter(ByVal request As lanvaVex.VC.UnlinkTableAreaFromRevCenterRequest) As lanvaVex.VC.UnlinkTableAreaFromRevCenterResponse Implements lanvaVex.VC.IVirtualClient.UnlinkTableAreaFromRevCenter
            Return MyBase.Channel.UnlinkTableAreaFromRevCenter(request)
        End Function
        
        ''' <summary>
        ''' One link per request, independent of an earlier UnlinkTableAreaFromRevCenter.
        ''' </summary>
        Public Function LinkTableAreaToRevCenter(ByVal request As lanvaVex.VC.LinkTableAreaToRevCenterRequest) As lanvaVex.VC.LinkTableAreaToRevCenterResponse Implements lanvaVex.VC.IVirtualClient.LinkTableAreaToRevCenter
            Return MyBase.Channel.LinkTableAreaToRevCenter(request)
        End Function
        
        ''' <summary>
        ''' Despite the name, nothing is validated on this side. The request goes to the service
        ''' like any other member, costs a round trip and can fail with the same exceptions.
        ''' </summary>
        Public Function ValidateResponse(ByVal request As lanvaVex.VC.ValidateResponseRequest) As lanvaVex.VC.ValidateResponseResponse Implements lanvaVex.VC.IVirtualClient.ValidateResponse
            ' The reply is returned without inspection. Any verdict it contains must be read by
            ' the caller, and a negative verdict raises no exception here.
            Return MyBase.Channel.ValidateResponse(request)
        End Function
        
        ''' <summary>
        ''' Paired with LinkPrinterToChoice to replace a choice's printers, these are separate
        ''' calls. A failure partway leaves only the links already sent.
        ''' </summary>
        Public Function UnlinkAllPrintersFromChoice(ByVal request As lanvaVex.VC.UnlinkAllPrintersFromChoiceRequest) As lanvaVex.VC.UnlinkAllPrintersFromChoiceResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllPrintersFromChoice
            Return MyBase.Channel.UnlinkAllPrintersFromChoice(request)
        End Function
        
        ''' <summary>
        ''' This is distinct from LinkChoiceToPrinter. The two are different operations with
        ''' different request types.
        ''' </summary>
        Public Function LinkPrinterToChoice(ByVal request As lanvaVex.VC.LinkPrinterToChoiceRequest) As lanvaVex.VC.LinkPrinterToChoiceResponse Implements lanvaVex.VC.IVirtualClient.LinkPrinterToChoice
            Return MyBase.Channel.LinkPrinterToChoice(request)
        End Function
        
        ''' <summary>
        ''' Sub-choice and choice category links use separate members. Each link is its own request.
        ''' </summary>
        Public Function LinkSubChoiceCategoryToChoice(ByVal request As lanvaVex.VC.LinkSubChoiceCategoryToChoiceRequest) As lanvaVex.VC.LinkSubChoiceCategoryToChoiceResponse Implements lanvaVex.VC.IVirtualClient.LinkSubChoiceCategoryToChoice
            Return MyBase.Channel.LinkSubChoiceCategoryToChoice(request)
        End Function
        
        ''' <summary>
        ''' Unlinking all sub-choice categories is one request. Relinking follows as separate calls
        ''' with no rollback.
        ''' </summary>
        Public Function UnlinkAllSubChoiceCategoryFromChoice(ByVal request As lanvaVex.VC.UnlinkAllSubChoiceCategoryFromChoiceRequest) As lanvaVex.VC.UnlinkAllSubChoiceCategoryFromChoiceResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllSubChoiceCategoryFromChoice
            Return MyBase.Channel.UnlinkAllSubChoiceCategoryFromChoice(request)
        End Function
        
        ''' <summary>
        ''' This is separate from UnlinkAllSubChoiceCategoryFromChoice. Each clears only what its
        ''' own operation covers on the service.
        ''' </summary>
        Public Function UnlinkAllChoiceCategoryFromChoice(ByVal request As lanvaVex.VC.UnlinkAllChoiceCategoryFromChoiceRequest) As lanvaVex.VC.UnlinkAllChoiceCategoryFromChoiceResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllChoiceCategoryFromChoice
            Return MyBase.Channel.UnlinkAllChoiceCategoryFromChoice(request)
        End Function
        
        ''' <summary>
        ''' One category link per request, independent of any earlier unlink.
        ''' </summary>
        Public Function LinkChoiceCategoryToChoice(ByVal request As lanvaVex.VC.LinkChoiceCategoryToChoiceRequest) As lanvaVex.VC.LinkChoiceCategoryToChoiceResponse Implements lanvaVex.VC.IVirtualClient.LinkChoiceCategoryToChoice
            Return MyBase.Channel.LinkChoiceCategoryToChoice(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent whole. reorderItemGroups changes order through a separate operation.
        ''' </summary>
        Public Function EditItemGroup(ByVal request As lanvaVex.VC.EditItemGroupRequest) As lanvaVex.VC.EditItemGroupResponse Implements lanvaVex.VC.IVirtualClient.EditItemGroup
            Return MyBase.Channel.EditItemGroup(request)
        End Function
        
        ''' <summary>
        ''' The edit goes out as one request. Printer and category links are changed through other
        ''' members.
        ''' </summary>
        Public Function EditChoice(ByVal request As lanvaVex.VC.EditChoiceRequest) As lanvaVex.VC.EditChoiceResponse Implements lanvaVex.VC.IVirtualClient.EditChoice
            Return MyBase.Channel.EditChoice(request)
        End Function
        
        ''' <summary>
        ''' Replacing a revenue class's taxes by unlinking and relinking is not atomic. A failure
        ''' partway leaves only the links sent so far.
        ''' </summary>
        Public Function UnlinkAllTaxesFromRevClass(ByVal request As lanvaVex.VC.UnlinkAllTaxesFromRevClassRequest) As lanvaVex.VC.UnlinkAllTaxesFromRevClassResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllTaxesFromRevClass
            Return MyBase.Channel.UnlinkAllTaxesFromRevClass(request)
        End Function
        
        ''' <summary>
        ''' One tax link per request, independent of an earlier UnlinkAllTaxesFromRevClass.
        ''' </summary>
        Public Function LinkTaxToRevClass(ByVal request As lanvaVex.VC.LinkTaxToRevClassRequest) As lanvaVex.VC.LinkTaxToRevClassResponse Implements lanvaVex.VC.IVirtualClient.LinkTaxToRevClass
            Return MyBase.Channel.LinkTaxToRevClass(request)
        End Function
        
        ''' <summary>
        ''' This is a separate operation from UnlinkAllRevClassFromTax. Each acts only on its own
        ''' kind of link.
        ''' </summary>
        Public Function UnlinkMenuItemsFromTax(ByVal request As lanvaVex.VC.UnlinkMenuItemsFromTaxRequest) As lanvaVex.VC.UnlinkMenuItemsFromTaxResponse Implements lanvaVex.VC.IVirtualClient.UnlinkMenuItemsFromTax
            Return MyBase.Channel.UnlinkMenuItemsFromTax(request)
        End Function
        
        ''' <summary>
        ''' It removes revenue class links in one request. Relinking follows as separate calls.
        ''' </summary>
        Public Function UnlinkAllRevClassFromTax(ByVal request As lanvaVex.VC.UnlinkAllRevClassFromTaxRequest) As lanvaVex.VC.UnlinkAllRevClassFromTaxResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllRevClassFromTax
            Return MyBase.Channel.UnlinkAllRevClassFromTax(request)
        End Function
        
        ''' <summary>
        ''' One menu item link per request. Linking many items costs one round trip each.
        ''' </summary>
        Public Function LinkTaxToMenuItem(ByVal request As lanvaVex.VC.LinkTaxToMenuItemRequest) As lanvaVex.VC.LinkTaxToMenuItemResponse Implements lanvaVex.VC.IVirtualClient.LinkTaxToMenuItem
            Return MyBase.Channel.LinkTaxToMenuItem(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent whole. Tax links are changed through other members.
        ''' </summary>
        Public Function EditRevenueClass(ByVal request As lanvaVex.VC.EditRevenueClassRequest) As lanvaVex.VC.EditRevenueClassResponse Implements lanvaVex.VC.IVirtualClient.EditRevenueClass
            Return MyBase.Channel.EditRevenueClass(request)
        End Function
        
        ''' <summary>
        ''' The edit goes out as one request, with no check against another client's change.
        ''' </summary>
        Public Function EditTax(ByVal request As lanvaVex.VC.EditTaxRequest) As lanvaVex.VC.EditTaxResponse Implements lanvaVex.VC.IVirtualClient.EditTax
            Return MyBase.Channel.EditTax(request)
        End Function
        
        ''' <summary>
        ''' After a timeout it is unknown whether the printers were unlinked. getPrintersForItem
        ''' shows the actual state.
        ''' </summary>
        Public Function UnlinkPrintersFromItem(ByVal request As lanvaVex.VC.UnlinkPrintersFromItemRequest) As lanvaVex.VC.UnlinkPrintersFromItemResponse Implements lanvaVex.VC.IVirtualClient.UnlinkPrintersFromItem
            Return MyBase.Channel.UnlinkPrintersFromItem(request)
        End Function
        
        ''' <summary>
        ''' getScreenCatSets and GetAllScreenCatSets are separate operations with separate request
        ''' types.
        ''' </summary>
        Public Function getScreenCatSets(ByVal request As lanvaVex.VC.getScreenCatSetsRequest) As lanvaVex.VC.getScreenCatSetsResponse Implements lanvaVex.VC.IVirtualClient.getScreenCatSets
            Return MyBase.Channel.getScreenCatSets(request)
        End Function
        
        ''' <summary>
        ''' Jobs are listed fresh on every call.
        ''' </summary>
        Public Function GetAllJobs(ByVal request As lanvaVex.VC.GetAllJobsRequest) As lanvaVex.VC.GetAllJobsResponse Implements lanvaVex.VC.IVirtualClient.GetAllJobs
            Return MyBase.Channel.GetAllJobs(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects the set's jobs as of this call.
        ''' </summary>
        Public Function GetAllJobsInCatSet(ByVal request As lanvaVex.VC.GetAllJobsInCatSetRequest) As lanvaVex.VC.GetAllJobsInCatSetResponse Implements lanvaVex.VC.IVirtualClient.GetAllJobsInCatSet
            Return MyBase.Channel.GetAllJobsInCatSet(request)
        End Function
        
        ''' <summary>
        ''' Adding a set and then filling it are separate requests. The set stays even if filling
        ''' fails.
        ''' </summary>
        Public Function AddScreenCatSet(ByVal request As lanvaVex.VC.AddScreenCatSetRequest) As lanvaVex.VC.AddScreenCatSetResponse Implements lanvaVex.VC.IVirtualClient.AddScreenCatSet
            Return MyBase.Channel.AddScreenCatSet(request)
        End Function
        
        ''' <summary>
        ''' The edit applies to the set record only. Its contents change through other members.
        ''' </summary>
        Public Function EditScreenCatSet(ByVal request As lanvaVex.VC.EditScreenCatSetRequest) As lanvaVex.VC.EditScreenCatSetResponse Implements lanvaVex.VC.IVirtualClient.EditScreenCatSet
            Return MyBase.Channel.EditScreenCatSet(request)
        End Function
        
        ''' <summary>
        ''' Clearing is one request. After a timeout, read the set back before clearing or
        ''' refilling.
        ''' </summary>
        Public Function ClearScreenCatSet(ByVal request As lanvaVex.VC.ClearScreenCatSetRequest) As lanvaVex.VC.ClearScreenCatSetResponse Implements lanvaVex.VC.IVirtualClient.ClearScreenCatSet
            Return MyBase.Channel.ClearScreenCatSet(request)
        End Function
        
        ''' <summary>
        ''' One category per request. Adding several takes several round trips.
        ''' </summary>
        Public Function AddCategoryToCategorySet(ByVal request As lanvaVex.VC.AddCategoryToCategorySetRequest) As lanvaVex.VC.AddCategoryToCategorySetResponse Implements lanvaVex.VC.IVirtualClient.AddCategoryToCategorySet
            Return MyBase.Channel.AddCategoryToCategorySet(request)
        End Function
        
        ''' <summary>
        ''' Nothing is enforced locally. Ordinals are only as unique as the service makes them after
        ''' this request.
        ''' </summary>
        Public Function EnsureUniqueOrdinalForCategorySet(ByVal request As lanvaVex.VC.EnsureUniqueOrdinalForCategorySetRequest) As lanvaVex.VC.EnsureUniqueOrdinalForCategorySetResponse Implements lanvaVex.VC.IVirtualClient.EnsureUniqueOrdinalForCategorySet
            ' Categories added through later requests can change the ordinals again. Uniqueness
            ' holds at best as of this call's completion.
            Return MyBase.Channel.EnsureUniqueOrdinalForCategorySet(request)
        End Function
        
        ''' <summary>
        ''' Unmapping and re-adding jobs are separate requests, with no rollback between them.
        ''' </summary>
        Public Function UnmapJobsForCategorySet(ByVal request As lanvaVex.VC.UnmapJobsForCategorySetRequest) As lanvaVex.VC.UnmapJobsForCategorySetResponse Implements lanvaVex.VC.IVirtualClient.UnmapJobsForCategorySet
            Return MyBase.Channel.UnmapJobsForCategorySet(request)
        End Function
        
        ''' <summary>
        ''' One job per request, independent of an earlier UnmapJobsForCategorySet.
        ''' </summary>
        Public Function AddJobToCategorySet(ByVal request As lanvaVex.VC.AddJobToCategorySetRequest) As lanvaVex.VC.AddJobToCategorySetResponse Implements lanvaVex.VC.IVirtualClient.AddJobToCategorySet
            Return MyBase.Channel.AddJobToCategorySet(request)
        End Function
        
        ''' <summary>
        ''' This is the reverse lookup of GetCoursesInCourseGroup. The two are separate operations
        ''' and are not cross-checked here.
        ''' </summary>
        Public Function GetCourseGroupsForCourse(ByVal request As lanvaVex.VC.GetCourseGroupsForCourseRequest) As lanvaVex.VC.GetCourseGroupsForCourseResponse Implements lanvaVex.VC.IVirtualClient.GetCourseGroupsForCourse
            Return MyBase.Channel.GetCourseGroupsForCourse(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects tax links as of this call.
        ''' </summary>
        Public Function GetRevClassesForTax(ByVal request As lanvaVex.VC.GetRevClassesForTaxRequest) As lanvaVex.VC.GetRevClassesForTaxResponse Implements lanvaVex.VC.IVirtualClient.GetRevClassesForTax
            Return MyBase.Channel.GetRevClassesForTax(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add request.
        ''' </summary>
        Public Function AddRevenueClass(ByVal request As lanvaVex.VC.AddRevenueClassRequest) As lanvaVex.VC.AddRevenueClassResponse Implements lanvaVex.VC.IVirtualClient.AddRevenueClass
            Return MyBase.Channel.AddRevenueClass(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add. GetAllTaxes shows whether the first attempt
        ''' landed.
        ''' </summary>
        Public Function AddTax(ByVal request As lanvaVex.VC.AddTaxRequest) As lanvaVex.VC.AddTaxResponse Implements lanvaVex.VC.IVirtualClient.AddTax
            Return MyBase.Channel.AddTax(request)
        End Function
        
        ''' <summary>
        ''' The categories come back as listed by the service, with no sorting here.
        ''' </summary>
        Public Function GetCategoriesForCatSet(ByVal request As lanvaVex.VC.GetCategoriesForCatSetRequest) As lanvaVex.VC.GetCategoriesForCatSetResponse Implements lanvaVex.VC.IVirtualClient.GetCategoriesForCatSet
            Return MyBase.Channel.GetCategoriesForCatSet(request)
        End Function
        
        ''' <summary>
        ''' It removes one link per request. RemoveAllScreenCatFromItem is a separate operation.
        ''' </summary>
        Public Function UnlinkScreenCatFromItem(ByVal request As lanvaVex.VC.UnlinkScreenCatFromItemRequest) As lanvaVex.VC.UnlinkScreenCatFromItemResponse Implements lanvaVex.VC.IVirtualClient.UnlinkScreenCatFromItem
            Return MyBase.Channel.UnlinkScreenCatFromItem(request)
        End Function
        
        ''' <summary>
        ''' Clearing and relinking with LinkScreenCatToItem are independent calls. A failure partway
        ''' is not rolled back.
        ''' </summary>
        Public Function RemoveAllScreenCatFromItem(ByVal request As lanvaVex.VC.RemoveAllScreenCatFromItemRequest) As lanvaVex.VC.RemoveAllScreenCatFromItemResponse Implements lanvaVex.VC.IVirtualClient.RemoveAllScreenCatFromItem
            Return MyBase.Channel.RemoveAllScreenCatFromItem(request)
        End Function
        
        ''' <summary>
        ''' One link per request. Linking many categories costs one round trip each.
        ''' </summary>
        Public Function LinkScreenCatToItem(ByVal request As lanvaVex.VC.LinkScreenCatToItemRequest) As lanvaVex.VC.LinkScreenCatToItemResponse Implements lanvaVex.VC.IVirtualClient.LinkScreenCatToItem
            Return MyBase.Channel.LinkScreenCatToItem(request)
        End Function
        
        ''' <summary>
        ''' AddDefaultSectionToJob and RemoveDefaultSectionFromJob are separate requests. Switching
        ''' a default takes both, with no rollback between them.
        ''' </summary>
        Public Function AddDefaultSectionToJob(ByVal request As lanvaVex.VC.AddDefaultSectionToJobRequest) As lanvaVex.VC.AddDefaultSectionToJobResponse Implements lanvaVex.VC.IVirtualClient.AddDefaultSectionToJob
            Return MyBase.Channel.AddDefaultSectionToJob(request)
        End Function
        
        ''' <summary>
        ''' After a timeout it is unknown whether the default was removed. Read back before
        ''' retrying.
        ''' </summary>
        Public Function RemoveDefaultSectionFromJob(ByVal request As lanvaVex.VC.RemoveDefaultSectionFromJobRequest) As lanvaVex.VC.RemoveDefaultSectionFromJobResponse Implements lanvaVex.VC.IVirtualClient.RemoveDefaultSectionFromJob
            Return MyBase.Channel.RemoveDefaultSectionFromJob(request)
        End Function
        
        ''' <summary>
        ''' It removes one choice set link per request.
        ''' </summary>
        Public Function UnlinkChoiceSetFromItem(ByVal request As lanvaVex.VC.UnlinkChoiceSetFromItemRequest) As lanvaVex.VC.UnlinkChoiceSetFromItemResponse Implements lanvaVex.VC.IVirtualClient.UnlinkChoiceSetFromItem
            Return MyBase.Channel.UnlinkChoiceSetFromItem(request)
        End Function
        
        ''' <summary>
        ''' One link per request, independent of any earlier unlink.
        ''' </summary>
        Public Function LinkChoiceSetToItem(ByVal request As lanvaVex.VC.LinkChoiceSetToItemRequest) As lanvaVex.VC.LinkChoiceSetToItemResponse Implements lanvaVex.VC.IVirtualClient.LinkChoiceSetToItem
            Return MyBase.Channel.LinkChoiceSetToItem(request)
        End Function
        
        ''' <summary>
        ''' This is separate from LinkChoiceToPrinter and LinkJobToPrinter. Each has its own request
        ''' type.
        ''' </summary>
        Public Function LinkItemToPrinter(ByVal request As lanvaVex.VC.LinkItemToPrinterRequest) As lanvaVex.VC.LinkItemToPrinterResponse Implements lanvaVex.VC.IVirtualClient.LinkItemToPrinter
            Return MyBase.Channel.LinkItemToPrinter(request)
        End Function
        
        ''' <summary>
        ''' Each reorder is its own request. Several in a row are not grouped, so a failure midway
        ''' leaves the order reached so far.
        ''' </summary>
        Public Function reorderChoiceCats(ByVal request As lanvaVex.VC.reorderChoiceCatsRequest) As lanvaVex.VC.reorderChoiceCatsResponse Implements lanvaVex.VC.IVirtualClient.reorderChoiceCats
            Return MyBase.Channel.reorderChoiceCats(request)
        End Function
        
        ''' <summary>
        ''' The same caution as for reorderChoiceCats applies to item groups.
        ''' </summary>
        Public Function reorderItemGroups(ByVal request As lanvaVex.VC.reorderItemGroupsRequest) As lanvaVex.VC.reorderItemGroupsResponse Implements lanvaVex.VC.IVirtualClient.reorderItemGroups
            Return MyBase.Channel.reorderItemGroups(request)
        End Function
        
        ''' <summary>
        ''' Unlinking items and re-adding them with AddItemToScreenCategory are separate requests.
        ''' </summary>
        Public Function UnlinkItemsFromCat(ByVal request As lanvaVex.VC.UnlinkItemsFromCatRequest) As lanvaVex.VC.UnlinkItemsFromCatResponse Implements lanvaVex.VC.IVirtualClient.UnlinkItemsFromCat
            Return MyBase.Channel.UnlinkItemsFromCat(request)
        End Function
        
        ''' <summary>
        ''' One item per request. Adding many items costs one round trip each.
        ''' </summary>
        Public Function AddItemToScreenCategory(ByVal request As lanvaVex.VC.AddItemToScreenCategoryRequest) As lanvaVex.VC.AddItemToScreenCategoryResponse Implements lanvaVex.VC.IVirtualClient.AddItemToScreenCategory
            Return MyBase.Channel.AddItemToScreenCategory(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent whole. Order is changed through reorderScreenCategory, not here.
        ''' </summary>
        Public Function EditScreenCategory(ByVal request As lanvaVex.VC.EditScreenCategoryRequest) As lanvaVex.VC.EditScreenCategoryResponse Implements lanvaVex.VC.IVirtualClient.EditScreenCategory
            Return MyBase.Channel.EditScreenCategory(request)
        End Function
        
        ''' <summary>
        ''' Each reorder is independent. Nothing here batches them.
        ''' </summary>
        Public Function reorderScreenCategory(ByVal request As lanvaVex.VC.reorderScreenCategoryRequest) As lanvaVex.VC.reorderScreenCategoryResponse Implements lanvaVex.VC.IVirtualClient.reorderScreenCategory
            Return MyBase.Channel.reorderScreenCategory(request)
        End Function
        
        ''' <summary>
        ''' This and LinkCategoryToRCandItemGpandMenuItem are separate operations with separate
        ''' request types. Nothing here expands the abbreviated parts of their names.
        ''' </summary>
        Public Function LinkCategoryToRCandItemGp(ByVal request As lanvaVex.VC.LinkCategoryToRCandItemGpRequest) As lanvaVex.VC.LinkCategoryToRCandItemGpResponse Implements lanvaVex.VC.IVirtualClient.LinkCategoryToRCandItemGp
            Return MyBase.Channel.LinkCategoryToRCandItemGp(request)
        End Function
        
        ''' <summary>
        ''' It links with one more element than LinkCategoryToRCandItemGp, as its own operation.
        ''' Choosing between the two is the caller's decision.
        ''' </summary>
        Public Function LinkCategoryToRCandItemGpandMenuItem(ByVal request As lanvaVex.VC.LinkCategoryToRCandItemGpandMenuItemRequest) As lanvaVex.VC.LinkCategoryToRCandItemGpandMenuItemResponse Implements lanvaVex.VC.IVirtualClient.LinkCategoryToRCandItemGpandMenuItem
            Return MyBase.Channel.LinkCategoryToRCandItemGpandMenuItem(request)
        End Function
        
        ''' <summary>
        ''' Clearing and re-adding choices with AddChoiceToChoiceCategory are independent calls with
        ''' no rollback here.
        ''' </summary>
        Public Function UnlinkAllChoicesFromCategory(ByVal request As lanvaVex.VC.UnlinkAllChoicesFromCategoryRequest) As lanvaVex.VC.UnlinkAllChoicesFromCategoryResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllChoicesFromCategory
            Return MyBase.Channel.UnlinkAllChoicesFromCategory(request)
        End Function
        
        ''' <summary>
        ''' One choice per request, independent of an earlier UnlinkAllChoicesFromCategory.
        ''' </summary>
        Public Function AddChoiceToChoiceCategory(ByVal request As lanvaVex.VC.AddChoiceToChoiceCategoryRequest) As lanvaVex.VC.AddChoiceToChoiceCategoryResponse Implements lanvaVex.VC.IVirtualClient.AddChoiceToChoiceCategory
            Return MyBase.Channel.AddChoiceToChoiceCategory(request)
        End Function
        
        ''' <summary>
        ''' Unlinking items and relinking them with LinkItemToChoiceCategory is not atomic on this
        ''' side.
        ''' </summary>
        Public Function UnlinkAllItemsFromChoiceCategory(ByVal request As lanvaVex.VC.UnlinkAllItemsFromChoiceCategoryRequest) As lanvaVex.VC.UnlinkAllItemsFromChoiceCategoryResponse Implements lanvaVex.VC.IVirtualClient.UnlinkAllItemsFromChoiceCategory
            Return MyBase.Channel.UnlinkAllItemsFromChoiceCategory(request)
        End Function
        
        ''' <summary>
        ''' One item per request. Linking many costs one round trip each.
        ''' </summary>
        Public Function LinkItemToChoiceCategory(ByVal request As lanvaVex.VC.LinkItemToChoiceCategoryRequest) As lanvaVex.VC.LinkItemToChoiceCategoryResponse Implements lanvaVex.VC.IVirtualClient.LinkItemToChoiceCategory
            Return MyBase.Channel.LinkItemToChoiceCategory(request)
        End Function
        
        ''' <summary>
        ''' Clearing is one request. After a timeout, read the category back before refilling.
        ''' </summary>
        Public Function ClearChoiceCategory(ByVal request As lanvaVex.VC.ClearChoiceCategoryRequest) As lanvaVex.VC.ClearChoiceCategoryResponse Implements lanvaVex.VC.IVirtualClient.ClearChoiceCategory
            Return MyBase.Channel.ClearChoiceCategory(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent whole. The default choice is set through SetChoiceCategoryDefault, not
        ''' here.
        ''' </summary>
        Public Function EditChoiceCategory(ByVal request As lanvaVex.VC.EditChoiceCategoryRequest) As lanvaVex.VC.EditChoiceCategoryResponse Implements lanvaVex.VC.IVirtualClient.EditChoiceCategory
            Return MyBase.Channel.EditChoiceCategory(request)
        End Function
        
        ''' <summary>
        ''' Setting the default is its own request. GetChoiceCategoryDefault reflects it only when
        ''' sent after this returns.
        ''' </summary>
        Public Function SetChoiceCategoryDefault(ByVal request As lanvaVex.VC.SetChoiceCategoryDefaultRequest) As lanvaVex.VC.SetChoiceCategoryDefaultResponse Implements lanvaVex.VC.IVirtualClient.SetChoiceCategoryDefault
            Return MyBase.Channel.SetChoiceCategoryDefault(request)
        End Function
        
        ''' <summary>
        ''' The default is read fresh per call and not remembered.
        ''' </summary>
        Public Function GetChoiceCategoryDefault(ByVal request As lanvaVex.VC.GetChoiceCategoryDefaultRequest) As lanvaVex.VC.GetChoiceCategoryDefaultResponse Implements lanvaVex.VC.IVirtualClient.GetChoiceCategoryDefault
            Return MyBase.Channel.GetChoiceCategoryDefault(request)
        End Function
        
        ''' <summary>
        ''' The edit is sent whole. Printers, taxes, categories and choice sets are linked through
        ''' other members.
        ''' </summary>
        Public Function EditMenuItem(ByVal request As lanvaVex.VC.EditMenuItemRequest) As lanvaVex.VC.EditMenuItemResponse Implements lanvaVex.VC.IVirtualClient.EditMenuItem
            Return MyBase.Channel.EditMenuItem(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects category links as of this call.
        ''' </summary>
        Public Function getCategoriesForItem(ByVal request As lanvaVex.VC.getCategoriesForItemRequest) As lanvaVex.VC.getCategoriesForItemResponse Implements lanvaVex.VC.IVirtualClient.getCategoriesForItem
            Return MyBase.Channel.getCategoriesForItem(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects choice set links as of this call.
        ''' </summary>
        Public Function getChoiceSetsForItem(ByVal request As lanvaVex.VC.getChoiceSetsForItemRequest) As lanvaVex.VC.getChoiceSetsForItemResponse Implements lanvaVex.VC.IVirtualClient.getChoiceSetsForItem
            Return MyBase.Channel.getChoiceSetsForItem(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetItemsForPrinter. Links read from the two sides are fetched
        ''' independently.
        ''' </summary>
        Public Function getPrintersForItem(ByVal request As lanvaVex.VC.getPrintersForItemRequest) As lanvaVex.VC.getPrintersForItemResponse Implements lanvaVex.VC.IVirtualClient.getPrintersForItem
            Return MyBase.Channel.getPrintersForItem(request)
        End Function
        
        ''' <summary>
        ''' Taxes are listed as the service reports them. No filtering happens here.
        ''' </summary>
        Public Function getHiddenTaxesForItem(ByVal request As lanvaVex.VC.getHiddenTaxesForItemRequest) As lanvaVex.VC.getHiddenTaxesForItemResponse Implements lanvaVex.VC.IVirtualClient.getHiddenTaxesForItem
            Return MyBase.Channel.getHiddenTaxesForItem(request)
        End Function
        
        ''' <summary>
        ''' GetSingleMenuItem and GetMenuItem are separate operations with their own request types.
        ''' </summary>
        Public Function GetSingleMenuItem(ByVal request As lanvaVex.VC.GetSingleMenuItemRequest) As lanvaVex.VC.GetSingleMenuItemResponse Implements lanvaVex.VC.IVirtualClient.GetSingleMenuItem
            Return MyBase.Channel.GetSingleMenuItem(request)
        End Function
        
        ''' <summary>
        ''' Item groups are listed fresh on every call.
        ''' </summary>
        Public Function GetAllItemGroups(ByVal request As lanvaVex.VC.GetAllItemGroupsRequest) As lanvaVex.VC.GetAllItemGroupsResponse Implements lanvaVex.VC.IVirtualClient.GetAllItemGroups
            Return MyBase.Channel.GetAllItemGroups(request)
        End Function
        
        ''' <summary>
        ''' Revenue classes are listed fresh on every call.
        ''' </summary>
        Public Function GetAllRevenueClasses(ByVal request As lanvaVex.VC.GetAllRevenueClassesRequest) As lanvaVex.VC.GetAllRevenueClassesResponse Implements lanvaVex.VC.IVirtualClient.GetAllRevenueClasses
            Return MyBase.Channel.GetAllRevenueClasses(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetAllActiveCategories and GetMenuCategories. None of the three
        ''' replies is derived from another here.
        ''' </summary>
        Public Function GetAllCategories(ByVal request As lanvaVex.VC.GetAllCategoriesRequest) As lanvaVex.VC.GetAllCategoriesResponse Implements lanvaVex.VC.IVirtualClient.GetAllCategories
            Return MyBase.Channel.GetAllCategories(request)
        End Function
        
        ''' <summary>
        ''' Taxes are listed fresh on every call.
        ''' </summary>
        Public Function GetAllTaxes(ByVal request As lanvaVex.VC.GetAllTaxesRequest) As lanvaVex.VC.GetAllTaxesResponse Implements lanvaVex.VC.IVirtualClient.GetAllTaxes
            Return MyBase.Channel.GetAllTaxes(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetAllChoiceSets. Any filtering to active entries happens on the
        ''' service, not here.
        ''' </summary>
        Public Function GetAllActiveChoiceSets(ByVal request As lanvaVex.VC.GetAllActiveChoiceSetsRequest) As lanvaVex.VC.GetAllActiveChoiceSetsResponse Implements lanvaVex.VC.IVirtualClient.GetAllActiveChoiceSets
            Return MyBase.Channel.GetAllActiveChoiceSets(request)
        End Function
        
        ''' <summary>
        ''' The full list comes back in one reply, so its size is bounded like any other reply.
        ''' </summary>
        Public Function GetAllChoiceSets(ByVal request As lanvaVex.VC.GetAllChoiceSetsRequest) As lanvaVex.VC.GetAllChoiceSetsResponse Implements lanvaVex.VC.IVirtualClient.GetAllChoiceSets
            Return MyBase.Channel.GetAllChoiceSets(request)
        End Function
        
        ''' <summary>
        ''' Printers are listed fresh on every call.
        ''' </summary>
        Public Function GetAllPrinters(ByVal request As lanvaVex.VC.GetAllPrintersRequest) As lanvaVex.VC.GetAllPrintersResponse Implements lanvaVex.VC.IVirtualClient.GetAllPrinters
            Return MyBase.Channel.GetAllPrinters(request)
        End Function
        
        ''' <summary>
        ''' GetAllChoices and GetActiveChoices are separate operations. This class does not filter
        ''' one into the other.
        ''' </summary>
        Public Function GetAllChoices(ByVal request As lanvaVex.VC.GetAllChoicesRequest) As lanvaVex.VC.GetAllChoicesResponse Implements lanvaVex.VC.IVirtualClient.GetAllChoices
            Return MyBase.Channel.GetAllChoices(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetMenuItemsForCategory, with its own request type.
        ''' </summary>
        Public Function GetItemsForCategory(ByVal request As lanvaVex.VC.GetItemsForCategoryRequest) As lanvaVex.VC.GetItemsForCategoryResponse Implements lanvaVex.VC.IVirtualClient.GetItemsForCategory
            Return MyBase.Channel.GetItemsForCategory(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add request.
        ''' </summary>
        Public Function AddScreenCategory(ByVal request As lanvaVex.VC.AddScreenCategoryRequest) As lanvaVex.VC.AddScreenCategoryResponse Implements lanvaVex.VC.IVirtualClient.AddScreenCategory
            Return MyBase.Channel.AddScreenCategory(request)
        End Function
        
        ''' <summary>
        ''' The reply is returned as received, with no conversion here.
        ''' </summary>
        Public Function GetChoicesForCatRS(ByVal request As lanvaVex.VC.GetChoicesForCatRSRequest) As lanvaVex.VC.GetChoicesForCatRSResponse Implements lanvaVex.VC.IVirtualClient.GetChoicesForCatRS
            Return MyBase.Channel.GetChoicesForCatRS(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects item links as of this call.
        ''' </summary>
        Public Function GetItemsForChoiceCategory(ByVal request As lanvaVex.VC.GetItemsForChoiceCategoryRequest) As lanvaVex.VC.GetItemsForChoiceCategoryResponse Implements lanvaVex.VC.IVirtualClient.GetItemsForChoiceCategory
            Return MyBase.Channel.GetItemsForChoiceCategory(request)
        End Function
        
        ''' <summary>
        ''' Adding a category and filling it are separate requests. The category stays even if
        ''' filling fails.
        ''' </summary>
        Public Function AddChoiceCategory(ByVal request As lanvaVex.VC.AddChoiceCategoryRequest) As lanvaVex.VC.AddChoiceCategoryResponse Implements lanvaVex.VC.IVirtualClient.AddChoiceCategory
            Return MyBase.Channel.AddChoiceCategory(request)
        End Function
        
        ''' <summary>
        ''' This is separate from getChoiceSetsForChoice. Both are read independently.
        ''' </summary>
        Public Function getSubChoiceSetsForChoice(ByVal request As lanvaVex.VC.getSubChoiceSetsForChoiceRequest) As lanvaVex.VC.getSubChoiceSetsForChoiceResponse Implements lanvaVex.VC.IVirtualClient.getSubChoiceSetsForChoice
            Return MyBase.Channel.getSubChoiceSetsForChoice(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects links as of this call.
        ''' </summary>
        Public Function getChoiceSetsForChoice(ByVal request As lanvaVex.VC.getChoiceSetsForChoiceRequest) As lanvaVex.VC.getChoiceSetsForChoiceResponse Implements lanvaVex.VC.IVirtualClient.getChoiceSetsForChoice
            Return MyBase.Channel.getChoiceSetsForChoice(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects printer links as of this call.
        ''' </summary>
        Public Function GetPrintersForChoice(ByVal request As lanvaVex.VC.GetPrintersForChoiceRequest) As lanvaVex.VC.GetPrintersForChoiceResponse Implements lanvaVex.VC.IVirtualClient.GetPrintersForChoice
            Return MyBase.Channel.GetPrintersForChoice(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add. GetAllItemGroups shows whether the first
        ''' attempt landed.
        ''' </summary>
        Public Function AddItemGroup(ByVal request As lanvaVex.VC.AddItemGroupRequest) As lanvaVex.VC.AddItemGroupResponse Implements lanvaVex.VC.IVirtualClient.AddItemGroup
            Return MyBase.Channel.AddItemGroup(request)
        End Function
        
        ''' <summary>
        ''' Like GetMenu, a large reply fails against the receive quota instead of being cut short.
        ''' </summary>
        Public Function GetAllMenuItems(ByVal request As lanvaVex.VC.GetAllMenuItemsRequest) As lanvaVex.VC.GetAllMenuItemsResponse Implements lanvaVex.VC.IVirtualClient.GetAllMenuItems
            ' With the default buffered transfer, the whole list is read into memory before this
            ' returns. Memory use therefore rises with the menu's size.
            Return MyBase.Channel.GetAllMenuItems(request)
        End Function
        
        ''' <summary>
        ''' Any filtering to active entries happens on the service. The reply is passed on
        ''' unchanged.
        ''' </summary>
        Public Function GetAllActiveCategories(ByVal request As lanvaVex.VC.GetAllActiveCategoriesRequest) As lanvaVex.VC.GetAllActiveCategoriesResponse Implements lanvaVex.VC.IVirtualClient.GetAllActiveCategories
            Return MyBase.Channel.GetAllActiveCategories(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add request.
        ''' </summary>
        Public Function AddChoice(ByVal request As lanvaVex.VC.AddChoiceRequest) As lanvaVex.VC.AddChoiceResponse Implements lanvaVex.VC.IVirtualClient.AddChoice
            Return MyBase.Channel.AddChoice(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects tax links as of this call.
        ''' </summary>
        Public Function GetTaxesForRevClass(ByVal request As lanvaVex.VC.GetTaxesForRevClassRequest) As lanvaVex.VC.GetTaxesForRevClassResponse Implements lanvaVex.VC.IVirtualClient.GetTaxesForRevClass
            Return MyBase.Channel.GetTaxesForRevClass(request)
        End Function
        
        ''' <summary>
        ''' The reply reflects item links as of this call.
        ''' </summary>
        Public Function GetItemsForTax(ByVal request As lanvaVex.VC.GetItemsForTaxRequest) As lanvaVex.VC.GetItemsForTaxResponse Implements lanvaVex.VC.IVirtualClient.GetItemsForTax
            Return MyBase.Channel.GetItemsForTax(request)
        End Function
        
        ''' <summary>
        ''' This is the reverse lookup of getJobsForUser. The two are fetched separately and not
        ''' cross-checked.
        ''' </summary>
        Public Function GetUsersForJob(ByVal request As lanvaVex.VC.GetUsersForJobRequest) As lanvaVex.VC.GetUsersForJobResponse Implements lanvaVex.VC.IVirtualClient.GetUsersForJob
            Return MyBase.Channel.GetUsersForJob(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetAllTenderTypes, with its own request type.
        ''' </summary>
        Public Function GetTenderTypes(ByVal request As lanvaVex.VC.GetTenderTypesRequest) As lanvaVex.VC.GetTenderTypesResponse Implements lanvaVex.VC.IVirtualClient.GetTenderTypes
            Return MyBase.Channel.GetTenderTypes(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetAllUsers, with its own request type.
        ''' </summary>
        Public Function GetUsers(ByVal request As lanvaVex.VC.GetUsersRequest) As lanvaVex.VC.GetUsersResponse Implements lanvaVex.VC.IVirtualClient.GetUsers
            Return MyBase.Channel.GetUsers(request)
        End Function
        
        ''' <summary>
        ''' The whole customer list arrives in one reply. Its size grows with the data, while the
        ''' accepted size is fixed by the binding.
        ''' </summary>
        Public Function GetAllCustomers(ByVal request As lanvaVex.VC.GetAllCustomersRequest) As lanvaVex.VC.GetAllCustomersResponse Implements lanvaVex.VC.IVirtualClient.GetAllCustomers
            Return MyBase.Channel.GetAllCustomers(request)
        End Function
        
        ''' <summary>
        ''' Tables are listed fresh on every call.
        ''' </summary>
        Public Function GetTables(ByVal request As lanvaVex.VC.GetTablesRequest) As lanvaVex.VC.GetTablesResponse Implements lanvaVex.VC.IVirtualClient.GetTables
            Return MyBase.Channel.GetTables(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetTables. Any filtering by area happens on the service.
        ''' </summary>
        Public Function getTablesByArea(ByVal request As lanvaVex.VC.getTablesByAreaRequest) As lanvaVex.VC.getTablesByAreaResponse Implements lanvaVex.VC.IVirtualClient.getTablesByArea
            Return MyBase.Channel.getTablesByArea(request)
        End Function
        
        ''' <summary>
        ''' Table areas are listed fresh on every call.
        ''' </summary>
        Public Function GetTableAreas(ByVal request As lanvaVex.VC.GetTableAreasRequest) As lanvaVex.VC.GetTableAreasResponse Implements lanvaVex.VC.IVirtualClient.GetTableAreas
            Return MyBase.Channel.GetTableAreas(request)
        End Function
        
        ''' <summary>
        ''' This is a separate operation from GetMenu and GetAllMenuItems, with its own request and
        ''' response types.
        ''' </summary>
        Public Function GetAllMenuforScreenCate(ByVal request As lanvaVex.VC.GetAllMenuforScreenCateRequest) As lanvaVex.VC.GetAllMenuforScreenCateResponse Implements lanvaVex.VC.IVirtualClient.GetAllMenuforScreenCate
            Return MyBase.Channel.GetAllMenuforScreenCate(request)
        End Function
        
        ''' <summary>
        ''' A reply that lists many entries can exceed the binding's MaxReceivedMessageSize. That
        ''' shows up here as a CommunicationException, not as a short list.
        ''' </summary>
        Public Function GetMenu(ByVal request As lanvaVex.VC.GetMenuRequest) As lanvaVex.VC.GetMenuResponse Implements lanvaVex.VC.IVirtualClient.GetMenu
            ' For example, a 100,000-byte menu fails against a 65536-byte quota. Setting
            ' MaxReceivedMessageSize to 200,000 on the binding before the client opens lets it
            ' through.
            Return MyBase.Channel.GetMenu(request)
        End Function
        
        ''' <summary>
        ''' This is a separate operation from GetMenu, with its own request and response types.
        ''' Their replies are not interchangeable, and nothing here explains the difference in the
        ''' name.
        ''' </summary>
        Public Function DOLOGetMenu(ByVal request As lanvaVex.VC.DOLOGetMenuRequest) As lanvaVex.VC.DOLOGetMenuResponse Implements lanvaVex.VC.IVirtualClient.DOLOGetMenu
            Return MyBase.Channel.DOLOGetMenu(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetSingleMenuItem, with its own request type.
        ''' </summary>
        Public Function GetMenuItem(ByVal request As lanvaVex.VC.GetMenuItemRequest) As lanvaVex.VC.GetMenuItemResponse Implements lanvaVex.VC.IVirtualClient.GetMenuItem
            Return MyBase.Channel.GetMenuItem(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetRestaurantName. Each is its own round trip.
        ''' </summary>
        Public Function GetRestaurantInfo(ByVal request As lanvaVex.VC.GetRestaurantInfoRequest) As lanvaVex.VC.GetRestaurantInfoResponse Implements lanvaVex.VC.IVirtualClient.GetRestaurantInfo
            Return MyBase.Channel.GetRestaurantInfo(request)
        End Function
        
        ''' <summary>
        ''' Whatever the reply holds reaches the caller as received. Keeping its contents out of
        ''' logs and screens is up to the caller.
        ''' </summary>
        Public Function GetDatabaseConnectionInfo(ByVal request As lanvaVex.VC.GetDatabaseConnectionInfoRequest) As lanvaVex.VC.GetDatabaseConnectionInfoResponse Implements lanvaVex.VC.IVirtualClient.GetDatabaseConnectionInfo
            Return MyBase.Channel.GetDatabaseConnectionInfo(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add request. Reading the customer back shows
        ''' whether the address was added.
        ''' </summary>
        Public Function AddCustomerAddress(ByVal request As lanvaVex.VC.AddCustomerAddressRequest) As lanvaVex.VC.AddCustomerAddressResponse Implements lanvaVex.VC.IVirtualClient.AddCustomerAddress
            Return MyBase.Channel.AddCustomerAddress(request)
        End Function
        
        ''' <summary>
        ''' The update is sent whole. Nothing here detects another client's change since the
        ''' caller's last read.
        ''' </summary>
        Public Function UpdateCustomer(ByVal request As lanvaVex.VC.UpdateCustomerRequest) As lanvaVex.VC.UpdateCustomerResponse Implements lanvaVex.VC.IVirtualClient.UpdateCustomer
            Return MyBase.Channel.UpdateCustomer(request)
        End Function
        
        ''' <summary>
        ''' The customer is read fresh on every call.
        ''' </summary>
        Public Function GetCustomer(ByVal request As lanvaVex.VC.GetCustomerRequest) As lanvaVex.VC.GetCustomerResponse Implements lanvaVex.VC.IVirtualClient.GetCustomer
            Return MyBase.Channel.GetCustomer(request)
        End Function
        
        ''' <summary>
        ''' After a timeout it is unknown whether the customer was removed from the ticket.
        ''' getTicket shows the actual state.
        ''' </summary>
        Public Function RemoveCustomerFromTicket(ByVal request As lanvaVex.VC.RemoveCustomerFromTicketRequest) As lanvaVex.VC.RemoveCustomerFromTicketResponse Implements lanvaVex.VC.IVirtualClient.RemoveCustomerFromTicket
            Return MyBase.Channel.RemoveCustomerFromTicket(request)
        End Function
        
        ''' <summary>
        ''' The provider list is fetched on every call.
        ''' </summary>
        Public Function GetAllMembershipProviders(ByVal request As lanvaVex.VC.GetAllMembershipProvidersRequest) As lanvaVex.VC.GetAllMembershipProvidersResponse Implements lanvaVex.VC.IVirtualClient.GetAllMembershipProviders
            Return MyBase.Channel.GetAllMembershipProviders(request)
        End Function
        
        ''' <summary>
        ''' This and GetMembershipsForCanonicalId are separate operations with their own request
        ''' types.
        ''' </summary>
        Public Function GetCustomerMemberships(ByVal request As lanvaVex.VC.GetCustomerMembershipsRequest) As lanvaVex.VC.GetCustomerMembershipsResponse Implements lanvaVex.VC.IVirtualClient.GetCustomerMemberships
            Return MyBase.Channel.GetCustomerMemberships(request)
        End Function
        
        ''' <summary>
        ''' The identifier is sent as given. No normalization happens in this class.
        ''' </summary>
        Public Function GetMembershipsForCanonicalId(ByVal request As lanvaVex.VC.GetMembershipsForCanonicalIdRequest) As lanvaVex.VC.GetMembershipsForCanonicalIdResponse Implements lanvaVex.VC.IVirtualClient.GetMembershipsForCanonicalId
            Return MyBase.Channel.GetMembershipsForCanonicalId(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another enrollment request. The client cannot tell whether
        ''' the first was applied.
        ''' </summary>
        Public Function EnrollMembership(ByVal request As lanvaVex.VC.EnrollMembershipRequest) As lanvaVex.VC.EnrollMembershipResponse Implements lanvaVex.VC.IVirtualClient.EnrollMembership
            Return MyBase.Channel.EnrollMembership(request)
        End Function
        
        ''' <summary>
        ''' Favourites are fetched fresh on every call.
        ''' </summary>
        Public Function GetCustomerFavorites(ByVal request As lanvaVex.VC.GetCustomerFavoritesRequest) As lanvaVex.VC.GetCustomerFavoritesResponse Implements lanvaVex.VC.IVirtualClient.GetCustomerFavorites
            Return MyBase.Channel.GetCustomerFavorites(request)
        End Function
        
        ''' <summary>
        ''' Nothing here checks for an existing customer. Sending the request twice asks the service
        ''' to add twice.
        ''' </summary>
        Public Function AddCustomer(ByVal request As lanvaVex.VC.AddCustomerRequest) As lanvaVex.VC.AddCustomerResponse Implements lanvaVex.VC.IVirtualClient.AddCustomer
            Return MyBase.Channel.AddCustomer(request)
        End Function
        
        ''' <summary>
        ''' Matching is done by the service. The reply is passed back without filtering or ranking
        ''' here.
        ''' </summary>
        Public Function FindCustomersByAny(ByVal request As lanvaVex.VC.FindCustomersByAnyRequest) As lanvaVex.VC.FindCustomersByAnyResponse Implements lanvaVex.VC.IVirtualClient.FindCustomersByAny
            Return MyBase.Channel.FindCustomersByAny(request)
        End Function
        
        ''' <summary>
        ''' The job ID comes from the service. This class keeps no user-to-job mapping.
        ''' </summary>
        Public Function GetJobIDForUser(ByVal request As lanvaVex.VC.GetJobIDForUserRequest) As lanvaVex.VC.GetJobIDForUserResponse Implements lanvaVex.VC.IVirtualClient.GetJobIDForUser
            Return MyBase.Channel.GetJobIDForUser(request)
        End Function
        
        ''' <summary>
        ''' The value is produced on the service side and is already older by the reply's transit
        ''' time when read. This client applies no correction.
        ''' </summary>
        Public Function GetTime(ByVal request As lanvaVex.VC.GetTimeRequest) As lanvaVex.VC.GetTimeResponse Implements lanvaVex.VC.IVirtualClient.GetTime
            ' Timing the call gives a bound on the error. If the call took 400 ms, the service's
            ' value was produced somewhere within those 400 ms, so comparing it with a local clock
            ' can be off by up to that much from transit alone.
            Return MyBase.Channel.GetTime(request)
        End Function
        
        ''' <summary>
        ''' Nothing is compared against this machine's clock here. Whatever comparison happens takes
        ''' place on the service.
        ''' </summary>
        Public Function CompareTime(ByVal request As lanvaVex.VC.CompareTimeRequest) As lanvaVex.VC.CompareTimeResponse Implements lanvaVex.VC.IVirtualClient.CompareTime
            ' Any time the request carries is serialized as the caller set it. A value read from
            ' this machine's clock is already older by the request's transit time when the service
            ' sees it.
            Return MyBase.Channel.CompareTime(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout sends another add. GetAllMenuItems shows whether the first
        ''' attempt landed.
        ''' </summary>
        Public Function AddMenuItem(ByVal request As lanvaVex.VC.AddMenuItemRequest) As lanvaVex.VC.AddMenuItemResponse Implements lanvaVex.VC.IVirtualClient.AddMenuItem
            Return MyBase.Channel.AddMenuItem(request)
        End Function
        
        ''' <summary>
        ''' Transactions are read fresh per call. addTransactionToTicket changes appear only in
        ''' reads made after it returns.
        ''' </summary>
        Public Function getTransForTicket(ByVal request As lanvaVex.VC.getTransForTicketRequest) As lanvaVex.VC.getTransForTicketResponse Implements lanvaVex.VC.IVirtualClient.getTransForTicket
            Return MyBase.Channel.getTransForTicket(request)
        End Function
        
        ''' <summary>
        ''' This answer comes from a separate call, and nothing ties it to a later
        ''' ReopenClosedTicket. The ticket can change between the two calls, so handle a failure
        ''' from ReopenClosedTicket even after a positive answer here.
        ''' </summary>
        Public Function canReopenTicket(ByVal request As lanvaVex.VC.canReopenTicketRequest) As lanvaVex.VC.canReopenTicketResponse Implements lanvaVex.VC.IVirtualClient.canReopenTicket
            ' The answer reflects the ticket when the service handled this request. A reply the
            ' caller holds for a while can be out of date.
            Return MyBase.Channel.canReopenTicket(request)
        End Function
        
        ''' <summary>
        ''' Sending this without first calling canReopenTicket is possible, since the client
        ''' requires no check. The service's reply or fault is the only guard.
        ''' </summary>
        Public Function ReopenClosedTicket(ByVal request As lanvaVex.VC.ReopenClosedTicketRequest) As lanvaVex.VC.ReopenClosedTicketResponse Implements lanvaVex.VC.IVirtualClient.ReopenClosedTicket
            Return MyBase.Channel.ReopenClosedTicket(request)
        End Function
        
        ''' <summary>
        ''' It produces output for a printer by request only. This machine sends nothing to any
        ''' printer in this class.
        ''' </summary>
        Public Function MakeGuestCheckForPrinter(ByVal request As lanvaVex.VC.MakeGuestCheckForPrinterRequest) As lanvaVex.VC.MakeGuestCheckForPrinterResponse Implements lanvaVex.VC.IVirtualClient.MakeGuestCheckForPrinter
            Return MyBase.Channel.MakeGuestCheckForPrinter(request)
        End Function
        
        ''' <summary>
        ''' This is separate from MakeGuestCheckForPrinter and MakeTransactionReceiptForPrinter.
        ''' Each has its own request type.
        ''' </summary>
        Public Function MakePrintJobForSlipPrinter(ByVal request As lanvaVex.VC.MakePrintJobForSlipPrinterRequest) As lanvaVex.VC.MakePrintJobForSlipPrinterResponse Implements lanvaVex.VC.IVirtualClient.MakePrintJobForSlipPrinter
            Return MyBase.Channel.MakePrintJobForSlipPrinter(request)
        End Function
        
        ''' <summary>
        ''' This is separate from MakeGuestCheckForPrinter. Here the result is returned to the
        ''' caller, and nothing is printed in this class.
        ''' </summary>
        Public Function GetGuestCheck(ByVal request As lanvaVex.VC.GetGuestCheckRequest) As lanvaVex.VC.GetGuestCheckResponse Implements lanvaVex.VC.IVirtualClient.GetGuestCheck
            Return MyBase.Channel.GetGuestCheck(request)
        End Function
        
        ''' <summary>
        ''' The receipt comes back in the reply, and nothing is printed in this class.
        ''' </summary>
        Public Function GetTransactionReceipt(ByVal request As lanvaVex.VC.GetTransactionReceiptRequest) As lanvaVex.VC.GetTransactionReceiptResponse Implements lanvaVex.VC.IVirtualClient.GetTransactionReceipt
            Return MyBase.Channel.GetTransactionReceipt(request)
        End Function
        
        ''' <summary>
        ''' Resending after a timeout can produce the output twice. The client cannot tell whether
        ''' the first attempt was handled.
        ''' </summary>
        Public Function MakeTransactionReceiptForPrinter(ByVal request As lanvaVex.VC.MakeTransactionReceiptForPrinterRequest) As lanvaVex.VC.MakeTransactionReceiptForPrinterResponse Implements lanvaVex.VC.IVirtualClient.MakeTransactionReceiptForPrinter
            Return MyBase.Channel.MakeTransactionReceiptForPrinter(request)
        End Function
        
        ''' <summary>
        ''' After a timeout it is unknown whether the transaction was cancelled. getTransForTicket
        ''' shows the actual state.
        ''' </summary>
        Public Function CancelTransaction(ByVal request As lanvaVex.VC.CancelTransactionRequest) As lanvaVex.VC.CancelTransactionResponse Implements lanvaVex.VC.IVirtualClient.CancelTransaction
            Return MyBase.Channel.CancelTransaction(request)
        End Function
        
        ''' <summary>
        ''' ReleaseHeldItems and ReleaseHeldItem are separate operations. Releasing items one by one
        ''' costs one round trip each.
        ''' </summary>
        Public Function ReleaseHeldItems(ByVal request As lanvaVex.VC.ReleaseHeldItemsRequest) As lanvaVex.VC.ReleaseHeldItemsResponse Implements lanvaVex.VC.IVirtualClient.ReleaseHeldItems
            Return MyBase.Channel.ReleaseHeldItems(request)
        End Function
        
        ''' <summary>
        ''' One item per request. A failure does not undo items released by earlier calls.
        ''' </summary>
        Public Function ReleaseHeldItem(ByVal request As lanvaVex.VC.ReleaseHeldItemRequest) As lanvaVex.VC.ReleaseHeldItemResponse Implements lanvaVex.VC.IVirtualClient.ReleaseHeldItem
            Return MyBase.Channel.ReleaseHeldItem(request)
        End Function
        
        ''' <summary>
        ''' Repeating this after a timeout may add the same entry twice, because the outcome of the
        ''' first attempt is unknown to the client.
        ''' </summary>
        Public Function addTransactionToTicket(ByVal request As lanvaVex.VC.addTransactionToTicketRequest) As lanvaVex.VC.addTransactionToTicketResponse Implements lanvaVex.VC.IVirtualClient.addTransactionToTicket
            ' Each attempt is a full, new request. The client attaches nothing that would let the
            ' service recognise a resend as the same attempt.
            Return MyBase.Channel.addTransactionToTicket(request)
        End Function
        
        ''' <summary>
        ''' Removing and re-adding a tax are separate requests, with no rollback between them.
        ''' </summary>
        Public Function RemoveTaxFromTicket(ByVal request As lanvaVex.VC.RemoveTaxFromTicketRequest) As lanvaVex.VC.RemoveTaxFromTicketResponse Implements lanvaVex.VC.IVirtualClient.RemoveTaxFromTicket
            Return MyBase.Channel.RemoveTaxFromTicket(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout can add the tax again. getTicket shows whether the first attempt
        ''' landed.
        ''' </summary>
        Public Function AddTaxToTicket(ByVal request As lanvaVex.VC.AddTaxToTicketRequest) As lanvaVex.VC.AddTaxToTicketResponse Implements lanvaVex.VC.IVirtualClient.AddTaxToTicket
            Return MyBase.Channel.AddTaxToTicket(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout can add a second gratuity, because the client keeps no record of
        ''' the first attempt.
        ''' </summary>
        Public Function AddGratuity(ByVal request As lanvaVex.VC.AddGratuityRequest) As lanvaVex.VC.AddGratuityResponse Implements lanvaVex.VC.IVirtualClient.AddGratuity
            Return MyBase.Channel.AddGratuity(request)
        End Function
        
        ''' <summary>
        ''' Removal is one request. After a timeout, read the ticket back before retrying.
        ''' </summary>
        Public Function RemoveGratuity(ByVal request As lanvaVex.VC.RemoveGratuityRequest) As lanvaVex.VC.RemoveGratuityResponse Implements lanvaVex.VC.IVirtualClient.RemoveGratuity
            Return MyBase.Channel.RemoveGratuity(request)
        End Function
        
        ''' <summary>
        ''' Ticket discounts and item discounts use separate operations with separate request types.
        ''' </summary>
        Public Function addDiscountToTicket(ByVal request As lanvaVex.VC.addDiscountToTicketRequest) As lanvaVex.VC.addDiscountToTicketResponse Implements lanvaVex.VC.IVirtualClient.addDiscountToTicket
            Return MyBase.Channel.addDiscountToTicket(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout can apply the discount again. Read the ticket first.
        ''' </summary>
        Public Function addDiscountToItem(ByVal request As lanvaVex.VC.addDiscountToItemRequest) As lanvaVex.VC.addDiscountToItemResponse Implements lanvaVex.VC.IVirtualClient.addDiscountToItem
            Return MyBase.Channel.addDiscountToItem(request)
        End Function
        
        ''' <summary>
        ''' Removal is one request, independent of any other discount call.
        ''' </summary>
        Public Function removeDiscountFromTicket(ByVal request As lanvaVex.VC.removeDiscountFromTicketRequest) As lanvaVex.VC.removeDiscountFromTicketResponse Implements lanvaVex.VC.IVirtualClient.removeDiscountFromTicket
            Return MyBase.Channel.removeDiscountFromTicket(request)
        End Function
        
        ''' <summary>
        ''' This is separate from removeDiscountFromTicket. Each acts on its own target.
        ''' </summary>
        Public Function removeDiscountFromItem(ByVal request As lanvaVex.VC.removeDiscountFromItemRequest) As lanvaVex.VC.removeDiscountFromItemResponse Implements lanvaVex.VC.IVirtualClient.removeDiscountFromItem
            Return MyBase.Channel.removeDiscountFromItem(request)
        End Function
        
        ''' <summary>
        ''' A move is one request. A timeout leaves it unknown which cover the item is on until the
        ''' ticket is read back.
        ''' </summary>
        Public Function MoveItemToCover(ByVal request As lanvaVex.VC.MoveItemToCoverRequest) As lanvaVex.VC.MoveItemToCoverResponse Implements lanvaVex.VC.IVirtualClient.MoveItemToCover
            Return MyBase.Channel.MoveItemToCover(request)
        End Function
        
        ''' <summary>
        ''' A retry after a timeout can add the item a second time. The client cannot tell whether
        ''' the first request was applied.
        ''' </summary>
        Public Function addItemToTicket(ByVal request As lanvaVex.VC.addItemToTicketRequest) As lanvaVex.VC.addItemToTicketResponse Implements lanvaVex.VC.IVirtualClient.addItemToTicket
            Return MyBase.Channel.addItemToTicket(request)
        End Function
        
        ''' <summary>
        ''' Everything in the request goes out in one message. It succeeds or fails as one call on
        ''' this side, though what the service applies is decided there.
        ''' </summary>
        Public Function addMultipleToTicket(ByVal request As lanvaVex.VC.addMultipleToTicketRequest) As lanvaVex.VC.addMultipleToTicketResponse Implements lanvaVex.VC.IVirtualClient.addMultipleToTicket
            Return MyBase.Channel.addMultipleToTicket(request)
        End Function
        
        ''' <summary>
        ''' The ticket is read fresh per call. Holding a reply while other clients edit the ticket
        ''' leaves the caller with an outdated copy.
        ''' </summary>
        Public Function getTicket(ByVal request As lanvaVex.VC.getTicketRequest) As lanvaVex.VC.getTicketResponse Implements lanvaVex.VC.IVirtualClient.getTicket
            Return MyBase.Channel.getTicket(request)
        End Function
        
        ''' <summary>
        ''' The rename is one request, with no check against another client's change.
        ''' </summary>
        Public Function RenameTicket(ByVal request As lanvaVex.VC.RenameTicketRequest) As lanvaVex.VC.RenameTicketResponse Implements lanvaVex.VC.IVirtualClient.RenameTicket
            Return MyBase.Channel.RenameTicket(request)
        End Function
        
        ''' <summary>
        ''' The list reflects the day as of this call. Tickets opened later are not included.
        ''' </summary>
        Public Function GetUserTicketListForDay(ByVal request As lanvaVex.VC.GetUserTicketListForDayRequest) As lanvaVex.VC.GetUserTicketListForDayResponse Implements lanvaVex.VC.IVirtualClient.GetUserTicketListForDay
            Return MyBase.Channel.GetUserTicketListForDay(request)
        End Function
        
        ''' <summary>
        ''' The job name is read from the service each call and not remembered.
        ''' </summary>
        Public Function GetUserJobName(ByVal request As lanvaVex.VC.GetUserJobNameRequest) As lanvaVex.VC.GetUserJobNameResponse Implements lanvaVex.VC.IVirtualClient.GetUserJobName
            Return MyBase.Channel.GetUserJobName(request)
        End Function
        
        ''' <summary>
        ''' The name is read from the service each call and not remembered.
        ''' </summary>
        Public Function GetUserName(ByVal request As lanvaVex.VC.GetUserNameRequest) As lanvaVex.VC.GetUserNameResponse Implements lanvaVex.VC.IVirtualClient.GetUserName
            Return MyBase.Channel.GetUserName(request)
        End Function
        
        ''' <summary>
        ''' The schema comes from the service. This class uses nothing from it.
        ''' </summary>
        Public Function GetSchema(ByVal request As lanvaVex.VC.GetSchemaRequest) As lanvaVex.VC.GetSchemaResponse Implements lanvaVex.VC.IVirtualClient.GetSchema
            Return MyBase.Channel.GetSchema(request)
        End Function
        
        ''' <summary>
        ''' This is separate from the individual GetFinancial members. Its reply is not
        ''' cross-checked against theirs here.
        ''' </summary>
        Public Function GetFinancialOverview(ByVal request As lanvaVex.VC.GetFinancialOverviewRequest) As lanvaVex.VC.GetFinancialOverviewResponse Implements lanvaVex.VC.IVirtualClient.GetFinancialOverview
            Return MyBase.Channel.GetFinancialOverview(request)
        End Function
        
        ''' <summary>
        ''' The reconciliation is computed by the service. No figure is changed here.
        ''' </summary>
        Public Function GetCashReconciliation(ByVal request As lanvaVex.VC.GetCashReconciliationRequest) As lanvaVex.VC.GetCashReconciliationResponse Implements lanvaVex.VC.IVirtualClient.GetCashReconciliation
            Return MyBase.Channel.GetCashReconciliation(request)
        End Function
        
        ''' <summary>
        ''' The receipts list comes back in one reply and is bounded like any other reply.
        ''' </summary>
        Public Function GetReceipts(ByVal request As lanvaVex.VC.GetReceiptsRequest) As lanvaVex.VC.GetReceiptsResponse Implements lanvaVex.VC.IVirtualClient.GetReceipts
            Return MyBase.Channel.GetReceipts(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetAllChoices. Any filtering to active entries is done by the
        ''' service.
        ''' </summary>
        Public Function GetActiveChoices(ByVal request As lanvaVex.VC.GetActiveChoicesRequest) As lanvaVex.VC.GetActiveChoicesResponse Implements lanvaVex.VC.IVirtualClient.GetActiveChoices
            Return MyBase.Channel.GetActiveChoices(request)
        End Function
        
        ''' <summary>
        ''' Recent items are read fresh on every call.
        ''' </summary>
        Public Function GetRecentMenuItemsForCustomer(ByVal request As lanvaVex.VC.GetRecentMenuItemsForCustomerRequest) As lanvaVex.VC.GetRecentMenuItemsForCustomerResponse Implements lanvaVex.VC.IVirtualClient.GetRecentMenuItemsForCustomer
            Return MyBase.Channel.GetRecentMenuItemsForCustomer(request)
        End Function
        
        ''' <summary>
        ''' The update is sent whole, with no concurrency check here.
        ''' </summary>
        Public Function UpdateCustomerAddress(ByVal request As lanvaVex.VC.UpdateCustomerAddressRequest) As lanvaVex.VC.UpdateCustomerAddressResponse Implements lanvaVex.VC.IVirtualClient.UpdateCustomerAddress
            Return MyBase.Channel.UpdateCustomerAddress(request)
        End Function
        
        ''' <summary>
        ''' Deactivation is one request. After a timeout, read the customer back before retrying.
        ''' </summary>
        Public Function DeactivateCustomerAddress(ByVal request As lanvaVex.VC.DeactivateCustomerAddressRequest) As lanvaVex.VC.DeactivateCustomerAddressResponse Implements lanvaVex.VC.IVirtualClient.DeactivateCustomerAddress
            Return MyBase.Channel.DeactivateCustomerAddress(request)
        End Function
        
        ''' <summary>
        ''' Any filtering to active entries happens on the service. The reply passes through
        ''' unchanged.
        ''' </summary>
        Public Function GetActiveChoiceCategories(ByVal request As lanvaVex.VC.GetActiveChoiceCategoriesRequest) As lanvaVex.VC.GetActiveChoiceCategoriesResponse Implements lanvaVex.VC.IVirtualClient.GetActiveChoiceCategories
            Return MyBase.Channel.GetActiveChoiceCategories(request)
        End Function
        
        ''' <summary>
        ''' A wide range can produce a reply larger than the binding's receive quota. The call then
        ''' fails as a whole, with no partial result.
        ''' </summary>
        Public Function getTicketsSince(ByVal request As lanvaVex.VC.getTicketsSinceRequest) As lanvaVex.VC.getTicketsSinceResponse Implements lanvaVex.VC.IVirtualClient.getTicketsSince
            ' Splitting a wide range into several narrower requests keeps each reply under the
            ' quota. The caller then joins the replies, since this class never splits a request
            ' itself.
            Return MyBase.Channel.getTicketsSince(request)
        End Function
        
        ''' <summary>
        ''' This is a separate operation from getTicketsSince, with its own request type. It is not
        ''' a flag on that call.
        ''' </summary>
        Public Function getTicketsSinceWithVoided(ByVal request As lanvaVex.VC.getTicketsSinceWithVoidedRequest) As lanvaVex.VC.getTicketsSinceWithVoidedResponse Implements lanvaVex.VC.IVirtualClient.getTicketsSinceWithVoided
            Return MyBase.Channel.getTicketsSinceWithVoided(request)
        End Function
        
        ''' <summary>
        ''' Open tickets are listed as of this call. Tickets closed by other clients afterwards
        ''' still appear in this reply.
        ''' </summary>
        Public Function getOpenTickets(ByVal request As lanvaVex.VC.getOpenTicketsRequest) As lanvaVex.VC.getOpenTicketsResponse Implements lanvaVex.VC.IVirtualClient.getOpenTickets
            Return MyBase.Channel.getOpenTickets(request)
        End Function
        
        ''' <summary>
        ''' This is separate from getOpenTickets, with any filtering by user done on the service.
        ''' </summary>
        Public Function getOpenTicketsByUserId(ByVal request As lanvaVex.VC.getOpenTicketsByUserIdRequest) As lanvaVex.VC.getOpenTicketsByUserIdResponse Implements lanvaVex.VC.IVirtualClient.getOpenTicketsByUserId
            Return MyBase.Channel.getOpenTicketsByUserId(request)
        End Function
        
        ''' <summary>
        ''' The name is sent as given. No trimming or case change happens here.
        ''' </summary>
        Public Function getOpenTicketsByName(ByVal request As lanvaVex.VC.getOpenTicketsByNameRequest) As lanvaVex.VC.getOpenTicketsByNameResponse Implements lanvaVex.VC.IVirtualClient.getOpenTicketsByName
            Return MyBase.Channel.getOpenTicketsByName(request)
        End Function
        
        ''' <summary>
        ''' A split is one request. After a timeout, read the tickets back, since the split may
        ''' already exist.
        ''' </summary>
        Public Function splitTicket(ByVal request As lanvaVex.VC.splitTicketRequest) As lanvaVex.VC.splitTicketResponse Implements lanvaVex.VC.IVirtualClient.splitTicket
            Return MyBase.Channel.splitTicket(request)
        End Function
        
        ''' <summary>
        ''' After a timeout it is unknown whether the pending ticket was cancelled. GetPendingTicket
        ''' shows the state.
        ''' </summary>
        Public Function CancelPendingTicket(ByVal request As lanvaVex.VC.CancelPendingTicketRequest) As lanvaVex.VC.CancelPendingTicketResponse Implements lanvaVex.VC.IVirtualClient.CancelPendingTicket
            Return MyBase.Channel.CancelPendingTicket(request)
        End Function
        
        ''' <summary>
        ''' A timeout or dropped connection does not show whether the service already applied the
        ''' request. If the commit may have gone through, check the ticket before sending it again,
        ''' or the change may be applied twice.
        ''' </summary>
        Public Function CommitPendingTicket(ByVal request As lanvaVex.VC.CommitPendingTicketRequest) As lanvaVex.VC.CommitPendingTicketResponse Implements lanvaVex.VC.IVirtualClient.CommitPendingTicket
            ' After a timeout, read the ticket through GetPendingTicket or getTicket. The client
            ' has no record of how far the commit got.
            Return MyBase.Channel.CommitPendingTicket(request)
        End Function
        
        ''' <summary>
        ''' Like CommitPendingTicket, a timeout leaves the outcome unknown. Confirm the state on the
        ''' service before repeating the call.
        ''' </summary>
        Public Function CommitPendingTicketWithCard(ByVal request As lanvaVex.VC.CommitPendingTicketWithCardRequest) As lanvaVex.VC.CommitPendingTicketWithCardResponse Implements lanvaVex.VC.IVirtualClient.CommitPendingTicketWithCard
            ' Card details in the request are protected only as far as the binding's security
            ' protects the message. This class adds no protection of its own.
            Return MyBase.Channel.CommitPendingTicketWithCard(request)
        End Function
        
        ''' <summary>
        ''' After a timeout the ticket may already be closed on the service. Read it back before
        ''' retrying.
        ''' </summary>
        Public Function CloseTicket(ByVal request As lanvaVex.VC.CloseTicketRequest) As lanvaVex.VC.CloseTicketResponse Implements lanvaVex.VC.IVirtualClient.CloseTicket
            ' Closing a ticket does not close or affect this client. The channel stays usable for
            ' the next call.
            Return MyBase.Channel.CloseTicket(request)
        End Function
        
        ''' <summary>
        ''' The pending ticket is read fresh per call. Holding the reply while others change it
        ''' leaves the caller with an outdated copy.
        ''' </summary>
        Public Function GetPendingTicket(ByVal request As lanvaVex.VC.GetPendingTicketRequest) As lanvaVex.VC.GetPendingTicketResponse Implements lanvaVex.VC.IVirtualClient.GetPendingTicket
            Return MyBase.Channel.GetPendingTicket(request)
        End Function
        
        ''' <summary>
        ''' A timeout does not show whether this commit took effect. Check before resending.
        ''' </summary>
        Public Function CommitPendingTicketWithNoTransaction(ByVal request As lanvaVex.VC.CommitPendingTicketWithNoTransactionRequest) As lanvaVex.VC.CommitPendingTicketWithNoTransactionResponse Implements lanvaVex.VC.IVirtualClient.CommitPendingTicketWithNoTransaction
            ' This member and CommitPendingTicket are separate operations with separate request
            ' types. Switching between them changes which operation runs.
            Return MyBase.Channel.CommitPendingTicketWithNoTransaction(request)
        End Function
        
        ''' <summary>
        ''' Nothing links this call to a later commit. Each call is its own request, so the state
        ''' seen here can change before CommitPendingTicket runs, and that call still has to handle
        ''' its own failure.
        ''' </summary>
        Public Function TrialCommit(ByVal request As lanvaVex.VC.TrialCommitRequest) As lanvaVex.VC.TrialCommitResponse Implements lanvaVex.VC.IVirtualClient.TrialCommit
            ' The trial costs a full round trip of its own. A trial followed by a commit takes
            ' about twice the blocking time of a commit sent directly.
            Return MyBase.Channel.TrialCommit(request)
        End Function
        
        ''' <summary>
        ''' Associating tickets is one request. After a timeout, read the tickets back before
        ''' retrying.
        ''' </summary>
        Public Function AssociateCustomerTickets(ByVal request As lanvaVex.VC.AssociateCustomerTicketsRequest) As lanvaVex.VC.AssociateCustomerTicketsResponse Implements lanvaVex.VC.IVirtualClient.AssociateCustomerTickets
            Return MyBase.Channel.AssociateCustomerTickets(request)
        End Function
        
        ''' <summary>
        ''' The reply is the only sign of the outcome here. After a timeout, read the ticket back
        ''' instead of assuming the call failed.
        ''' </summary>
        Public Function VoidTicket(ByVal request As lanvaVex.VC.VoidTicketRequest) As lanvaVex.VC.VoidTicketResponse Implements lanvaVex.VC.IVirtualClient.VoidTicket
            ' A void is its own request. Nothing here links it to an earlier call on the same
            ' ticket.
            Return MyBase.Channel.VoidTicket(request)
        End Function
        
        ''' <summary>
        ''' Recent tickets are read fresh each call and not remembered.
        ''' </summary>
        Public Function GetRecentTicketsForCustomer(ByVal request As lanvaVex.VC.GetRecentTicketsForCustomerRequest) As lanvaVex.VC.GetRecentTicketsForCustomerResponse Implements lanvaVex.VC.IVirtualClient.GetRecentTicketsForCustomer
            Return MyBase.Channel.GetRecentTicketsForCustomer(request)
        End Function
        
        ''' <summary>
        ''' This is separate from getTicketContents and getTicketHeaders. Each has its own request
        ''' type.
        ''' </summary>
        Public Function GetTicketMenuItems(ByVal request As lanvaVex.VC.GetTicketMenuItemsRequest) As lanvaVex.VC.GetTicketMenuItemsResponse Implements lanvaVex.VC.IVirtualClient.GetTicketMenuItems
            Return MyBase.Channel.GetTicketMenuItems(request)
        End Function
        
        ''' <summary>
        ''' Headers alone come back in this reply. Contents need getTicketContents, a second round
        ''' trip.
        ''' </summary>
        Public Function getTicketHeaders(ByVal request As lanvaVex.VC.getTicketHeadersRequest) As lanvaVex.VC.getTicketHeadersResponse Implements lanvaVex.VC.IVirtualClient.getTicketHeaders
            Return MyBase.Channel.getTicketHeaders(request)
        End Function
        
        ''' <summary>
        ''' The contents are read fresh per call.
        ''' </summary>
        Public Function getTicketContents(ByVal request As lanvaVex.VC.getTicketContentsRequest) As lanvaVex.VC.getTicketContentsResponse Implements lanvaVex.VC.IVirtualClient.getTicketContents
            Return MyBase.Channel.getTicketContents(request)
        End Function
        
        ''' <summary>
        ''' Any lookup happens on the service. This machine makes no request here beyond the one to
        ''' the service.
        ''' </summary>
        Public Function doPostalLookup(ByVal request As lanvaVex.VC.doPostalLookupRequest) As lanvaVex.VC.doPostalLookupResponse Implements lanvaVex.VC.IVirtualClient.doPostalLookup
            Return MyBase.Channel.doPostalLookup(request)
        End Function
        
        ''' <summary>
        ''' Settings come back as the service reports them. Nothing on this machine is consulted.
        ''' </summary>
        Public Function GetProviderSettings(ByVal request As lanvaVex.VC.GetProviderSettingsRequest) As lanvaVex.VC.GetProviderSettingsResponse Implements lanvaVex.VC.IVirtualClient.GetProviderSettings
            Return MyBase.Channel.GetProviderSettings(request)
        End Function
        
        ''' <summary>
        ''' This is separate from getScreenCatSets, with its own request type.
        ''' </summary>
        Public Function GetAllScreenCatSets(ByVal request As lanvaVex.VC.GetAllScreenCatSetsRequest) As lanvaVex.VC.GetAllScreenCatSetsResponse Implements lanvaVex.VC.IVirtualClient.GetAllScreenCatSets
            Return MyBase.Channel.GetAllScreenCatSets(request)
        End Function
        
        ''' <summary>
        ''' No result is cached, so every call makes a new round trip.
        ''' </summary>
        Public Function GetPublicKey(ByVal request As lanvaVex.VC.GetPublicKeyRequest) As lanvaVex.VC.GetPublicKeyResponse Implements lanvaVex.VC.IVirtualClient.GetPublicKey
            ' Any assurance that the key came from the expected service rests on the binding's
            ' transport or message security, because this member returns whatever reply arrives.
            Return MyBase.Channel.GetPublicKey(request)
        End Function
        
        ''' <summary>
        ''' Voided items are read as of this call.
        ''' </summary>
        Public Function GetVoidedTicketItems(ByVal request As lanvaVex.VC.GetVoidedTicketItemsRequest) As lanvaVex.VC.GetVoidedTicketItemsResponse Implements lanvaVex.VC.IVirtualClient.GetVoidedTicketItems
            Return MyBase.Channel.GetVoidedTicketItems(request)
        End Function
        
        ''' <summary>
        ''' This is sent as an ordinary request. This client keeps working the same way afterwards,
        ''' since nothing here reads the reply to change its own settings.
        ''' </summary>
        Public Function DisableServicebus(ByVal request As lanvaVex.VC.DisableServicebusRequest) As lanvaVex.VC.DisableServicebusResponse Implements lanvaVex.VC.IVirtualClient.DisableServicebus
            Return MyBase.Channel.DisableServicebus(request)
        End Function
        
        ''' <summary>
        ''' A timeout leaves it unknown whether the service acted on the request. Confirm before
        ''' repeating.
        ''' </summary>
        Public Function FinalizeTipCard(ByVal request As lanvaVex.VC.FinalizeTipCardRequest) As lanvaVex.VC.FinalizeTipCardResponse Implements lanvaVex.VC.IVirtualClient.FinalizeTipCard
            ' No identifier is added by this class. The service cannot tell a resend from a new
            ' request unless the request itself carries one.
            Return MyBase.Channel.FinalizeTipCard(request)
        End Function
        
        ''' <summary>
        ''' If this call records something on the service, a retry after a timeout or lost
        ''' connection can record it twice. The client cannot tell whether the first attempt was
        ''' applied.
        ''' </summary>
        Public Function AddCardTransaction(ByVal request As lanvaVex.VC.AddCardTransactionRequest) As lanvaVex.VC.AddCardTransactionResponse Implements lanvaVex.VC.IVirtualClient.AddCardTransaction
            ' Each attempt goes out as a new message with nothing added here to mark repeats. Any
            ' protection against double recording must come from the request's own fields or the
            ' service.
            Return MyBase.Channel.AddCardTransaction(request)
        End Function
        
        ''' <summary>
        ''' This client keeps no session data. Anything in the reply that later requests need must
        ''' be kept by the caller and placed in those requests.
        ''' </summary>
        Public Function Login(ByVal request As lanvaVex.VC.LoginRequest) As lanvaVex.VC.LoginResponse Implements lanvaVex.VC.IVirtualClient.Login
            ' Login does not change the channel's credentials. ClientCredentials, if used, are
            ' fixed when the client opens, so logging in as another user leaves the transport
            ' identity as it was.
            Return MyBase.Channel.Login(request)
        End Function
        
        ''' <summary>
        ''' Logging out does not close or abort this client. The channel stays open until Close or
        ''' Abort is called.
        ''' </summary>
        Public Function Logout(ByVal request As lanvaVex.VC.LogoutRequest) As lanvaVex.VC.LogoutResponse Implements lanvaVex.VC.IVirtualClient.Logout
            ' A call sent on this client after Logout still goes out. Whether the service accepts
            ' it depends on what that request carries.
            Return MyBase.Channel.Logout(request)
        End Function
        
        ''' <summary>
        ''' The ID is read per call and not remembered.
        ''' </summary>
        Public Function GetLicenseID(ByVal request As lanvaVex.VC.GetLicenseIDRequest) As lanvaVex.VC.GetLicenseIDResponse Implements lanvaVex.VC.IVirtualClient.GetLicenseID
            Return MyBase.Channel.GetLicenseID(request)
        End Function
        
        ''' <summary>
        ''' The license is fetched on every call. Code that reads it often makes a round trip each
        ''' time.
        ''' </summary>
        Public Function GetLicense(ByVal request As lanvaVex.VC.GetLicenseRequest) As lanvaVex.VC.GetLicenseResponse Implements lanvaVex.VC.IVirtualClient.GetLicense
            Return MyBase.Channel.GetLicense(request)
        End Function
        
        ''' <summary>
        ''' The details come back as the service reports them and are not cached.
        ''' </summary>
        Public Function GetLocalBrainDetails(ByVal request As lanvaVex.VC.GetLocalBrainDetailsRequest) As lanvaVex.VC.GetLocalBrainDetailsResponse Implements lanvaVex.VC.IVirtualClient.GetLocalBrainDetails
            Return MyBase.Channel.GetLocalBrainDetails(request)
        End Function
        
        ''' <summary>
        ''' After a timeout the clock-out may already be recorded. Read the state back rather than
        ''' resending blindly.
        ''' </summary>
        Public Function Clockout(ByVal request As lanvaVex.VC.ClockoutRequest) As lanvaVex.VC.ClockoutResponse Implements lanvaVex.VC.IVirtualClient.Clockout
            ' Two devices clocking out the same user at once send two independent requests.
            ' Nothing on this side orders them.
            Return MyBase.Channel.Clockout(request)
        End Function
        
        ''' <summary>
        ''' After a timeout the clock-in may already be recorded. Read the state back rather than
        ''' resending blindly.
        ''' </summary>
        Public Function Clockin(ByVal request As lanvaVex.VC.ClockinRequest) As lanvaVex.VC.ClockinResponse Implements lanvaVex.VC.IVirtualClient.Clockin
            ' Clock-ins from several devices are independent requests. This class does not order
            ' or merge them.
            Return MyBase.Channel.Clockin(request)
        End Function
        
        ''' <summary>
        ''' The answer is fetched per call. Checking a feature in a loop makes one blocking round
        ''' trip per check unless the caller keeps the answer.
        ''' </summary>
        Public Function LicenseHasFeature(ByVal request As lanvaVex.VC.LicenseHasFeatureRequest) As lanvaVex.VC.LicenseHasFeatureResponse Implements lanvaVex.VC.IVirtualClient.LicenseHasFeature
            Return MyBase.Channel.LicenseHasFeature(request)
        End Function
        
        ''' <summary>
        ''' This is separate from LicenseHasFeature, with its own request type.
        ''' </summary>
        Public Function GetLicenseFeature(ByVal request As lanvaVex.VC.GetLicenseFeatureRequest) As lanvaVex.VC.GetLicenseFeatureResponse Implements lanvaVex.VC.IVirtualClient.GetLicenseFeature
            Return MyBase.Channel.GetLicenseFeature(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetAllCategories and GetAllActiveCategories. The replies are not
        ''' derived from one another here.
        ''' </summary>
        Public Function GetMenuCategories(ByVal request As lanvaVex.VC.GetMenuCategoriesRequest) As lanvaVex.VC.GetMenuCategoriesResponse Implements lanvaVex.VC.IVirtualClient.GetMenuCategories
            Return MyBase.Channel.GetMenuCategories(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetAllDiscountList, with its own request type.
        ''' </summary>
        Public Function GetDiscounts(ByVal request As lanvaVex.VC.GetDiscountsRequest) As lanvaVex.VC.GetDiscountsResponse Implements lanvaVex.VC.IVirtualClient.GetDiscounts
            Return MyBase.Channel.GetDiscounts(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetItemsForCategory, with its own request and response types.
        ''' </summary>
        Public Function GetMenuItemsForCategory(ByVal request As lanvaVex.VC.GetMenuItemsForCategoryRequest) As lanvaVex.VC.GetMenuItemsForCategoryResponse Implements lanvaVex.VC.IVirtualClient.GetMenuItemsForCategory
            Return MyBase.Channel.GetMenuItemsForCategory(request)
        End Function
        
        ''' <summary>
        ''' The provider list is fetched on every call.
        ''' </summary>
        Public Function GetDataProviderList(ByVal request As lanvaVex.VC.GetDataProviderListRequest) As lanvaVex.VC.GetDataProviderListResponse Implements lanvaVex.VC.IVirtualClient.GetDataProviderList
            Return MyBase.Channel.GetDataProviderList(request)
        End Function
        
        ''' <summary>
        ''' Whatever data the request asks for is produced by the service. This class passes the
        ''' reply on unchanged, and its size is bounded like any other reply.
        ''' </summary>
        Public Function GetData(ByVal request As lanvaVex.VC.GetDataRequest) As lanvaVex.VC.GetDataResponse Implements lanvaVex.VC.IVirtualClient.GetData
            Return MyBase.Channel.GetData(request)
        End Function
        
        ''' <summary>
        ''' The list reflects clock-ins as of this call. Clockin and Clockout calls made afterwards
        ''' are not included.
        ''' </summary>
        Public Function GetEmployeesClockedIn(ByVal request As lanvaVex.VC.GetEmployeesClockedInRequest) As lanvaVex.VC.GetEmployeesClockedInResponse Implements lanvaVex.VC.IVirtualClient.GetEmployeesClockedIn
            Return MyBase.Channel.GetEmployeesClockedIn(request)
        End Function
        
        ''' <summary>
        ''' This is separate from GetAllMessages, with its own request type.
        ''' </summary>
        Public Function GetMessages(ByVal request As lanvaVex.VC.GetMessagesRequest) As lanvaVex.VC.GetMessagesResponse Implements lanvaVex.VC.IVirtualClient.GetMessages
            Return MyBase.Channel.GetMessages(request)
        End Function
        
        ''' <summary>
        ''' The address is sent as given. Any matching rules, such as case handling, are applied by
        ''' the service.
        ''' </summary>
        Public Function GetCustomersByEmail(ByVal request As lanvaVex.VC.GetCustomersByEmailRequest) As lanvaVex.VC.GetCustomersByEmailResponse Implements lanvaVex.VC.IVirtualClient.GetCustomersByEmail
            Return MyBase.Channel.GetCustomersByEmail(request)
        End Function
        
        ''' <summary>
        ''' This is read fresh per call, and any time window is decided by the request and the
        ''' service.
        ''' </summary>
        Public Function GetNewCustomers(ByVal request As lanvaVex.VC.GetNewCustomersRequest) As lanvaVex.VC.GetNewCustomersResponse Implements lanvaVex.VC.IVirtualClient.GetNewCustomers
            Return MyBase.Channel.GetNewCustomers(request)
        End Function
        
        ''' <summary>
        ''' This is read fresh per call and not merged with GetNewCustomers.
        ''' </summary>
        Public Function GetCurrentCustomers(ByVal request As lanvaVex.VC.GetCurrentCustomersRequest) As lanvaVex.VC.GetCurrentCustomersResponse Implements lanvaVex.VC.IVirtualClient.GetCurrentCustomers
            Return MyBase.Channel.GetCurrentCustomers(request)
        End Function
        
        ''' <summary>
        ''' The reply describes the service, not this client. If the service no longer offers an
        ''' operation this class still calls, that call fails at run time with a fault instead of at
        ''' compile time.
        ''' </summary>
        Public Function GetVersion(ByVal request As lanvaVex.VC.GetVersionRequest) As lanvaVex.VC.GetVersionResponse Implements lanvaVex.VC.IVirtualClient.GetVersion
            Return MyBase.Channel.GetVersion(request)
        End Function
    End Class
End Namespace
