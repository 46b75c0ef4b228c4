' Declares the WCF service contract a client channel uses to call a remote service, with one
' request-reply operation per Function. Each operation takes a single request wrapper and returns
' a single response wrapper, and sets its SOAP Action and ReplyAction explicitly instead of
' deriving them from the method name. A proxy built on this interface sends each call as one
' message, and the service picks its handler by that message's Action header, so the Action
' strings, not the VB method names, are what must match the service. The contract holds no state
' between calls. It declares no session, one-way, transaction, fault or protection settings, so
' every call blocks until a reply, fault or timeout arrives, and any required call order is left
' to the service. Client endpoints in configuration find this contract through the name
' VC.IVirtualClient.
Imports System.ServiceModel
Namespace VC
''' <summary>
''' ConfigurationName is the string a client endpoint's contract setting in configuration must carry
''' exactly, or no endpoint is found for this contract. ServiceContract sets no Namespace, so the
''' contract takes the WCF default namespace and the default contract name IVirtualClient; together
''' these form the prefix every Action in this interface repeats. The GeneratedCode attribute
''' records System.ServiceModel as the tool that produced the type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0"), _
 ServiceContract(ConfigurationName:="VC.IVirtualClient")> _
Public Interface IVirtualClient

    ''' <summary>
    ''' Shows the pattern every operation here follows: one request wrapper in, one response wrapper
    ''' out, and a fixed Action that the service compares ordinally with its own operations to
    ''' choose a handler. If this Action drifts from the service's, the service cannot dispatch the
    ''' message and answers with a fault instead of running anything. ReplyAction is the Action
    ''' stamped on the reply and has to stay in step with the service in the same way. Because the
    ''' Action is explicit, renaming the VB method leaves the wire Action unchanged.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getCustomAttrOfDalbelioObject", ReplyAction:="http://tempuri.org/IVirtualClient/getCustomAttrOfDalbelioObjectResponse")> _
    Function getCustomAttrOfDalbelioObject(ByVal request As getCustomAttrOfDalbelioObjectRequest) As getCustomAttrOfDalbelioObjectResponse

    ''' <summary>
    ''' Single-preference counterpart of the object query above. The collection forms
    ''' (getCustomAttrOfPreferenceCollection and the two Obj/Object collection operations) are
    ''' separate Actions with their own wrapper types. Switching between a single and a collection
    ''' lookup therefore means changing the operation and both types, not just the argument.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getCustomAttrOfDalbelioPreference", ReplyAction:="http://tempuri.org/IVirtualClient/getCustomAttrOfDalbelioPreferenceResponse")> _
    Function getCustomAttrOfDalbelioPreference(ByVal request As getCustomAttrOfDalbelioPreferenceRequest) As getCustomAttrOfDalbelioPreferenceResponse

    ''' <summary>
    ''' Like every operation in this contract, Test leaves IsOneWay at its default of False. The
    ''' proxy call blocks until the service replies, a fault arrives or the binding's send timeout
    ''' expires, and a faulted or closed channel shows up as an exception thrown from this call.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/Test", ReplyAction:="http://tempuri.org/IVirtualClient/TestResponse")> _
    Function Test(ByVal request As TestRequest) As TestResponse

    ''' <summary>
    ''' GetAllPrintJobs, GetAvailableJobsforAllQueues and GetAvailableJobsinQueue are three
    ''' independent Actions with their own response types. The lowercase "for" and "in" inside the
    ''' last two names are part of their Action strings. Action comparison is case-sensitive, so
    ''' they must be kept exactly as written.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllPrintJobs", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllPrintJobsResponse")> _
    Function GetAllPrintJobs(ByVal request As GetAllPrintJobsRequest) As GetAllPrintJobsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAvailableJobsforAllQueues", ReplyAction:="http://tempuri.org/IVirtualClient/GetAvailableJobsforAllQueuesResponse")> _
    Function GetAvailableJobsforAllQueues(ByVal request As GetAvailableJobsforAllQueuesRequest) As GetAvailableJobsforAllQueuesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAvailableJobsinQueue", ReplyAction:="http://tempuri.org/IVirtualClient/GetAvailableJobsinQueueResponse")> _
    Function GetAvailableJobsinQueue(ByVal request As GetAvailableJobsinQueueRequest) As GetAvailableJobsinQueueResponse

    ''' <summary>
    ''' RequestHandlePrintJob and NotifyPrintJobHandled are declared as two unrelated operations. No
    ''' operation sets IsInitiating or IsTerminating and no session is required, so the contract
    ''' itself imposes no order between them; any rule that one must come before the other is
    ''' enforced outside this interface.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/RequestHandlePrintJob", ReplyAction:="http://tempuri.org/IVirtualClient/RequestHandlePrintJobResponse")> _
    Function RequestHandlePrintJob(ByVal request As RequestHandlePrintJobRequest) As RequestHandlePrintJobResponse

    ''' <summary>
    ''' Although the name reads like a notification, this operation is request-reply, not one-way.
    ''' The caller waits for NotifyPrintJobHandledResponse, and a service fault raised while
    ''' handling it reaches the caller as an exception, not silently.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/NotifyPrintJobHandled", ReplyAction:="http://tempuri.org/IVirtualClient/NotifyPrintJobHandledResponse")> _
    Function NotifyPrintJobHandled(ByVal request As NotifyPrintJobHandledRequest) As NotifyPrintJobHandledResponse

    ''' <summary>
    ''' Opens a run of financial operations (tender type list, gross sales, taxes, discounts, auto
    ''' gratuities, transactions). Each has its own Action and its own request and response types,
    ''' so a call to one cannot be steered to another by changing the argument. GetFinancialOverview
    ''' near the end of the interface belongs to the same naming family but is a separate Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetFinancialTenderTypeList", ReplyAction:="http://tempuri.org/IVirtualClient/GetFinancialTenderTypeListResponse")> _
    Function GetFinancialTenderTypeList(ByVal request As GetFinancialTenderTypeListRequest) As GetFinancialTenderTypeListResponse

    ''' <summary>
    ''' StartOfDay and EndOfDay are plain request-reply calls with no declared sequencing or
    ''' session. The contract does not stop EndOfDay being sent without a prior StartOfDay, or
    ''' StartOfDay being sent twice; any such rule has to be enforced by the service.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/StartOfDay", ReplyAction:="http://tempuri.org/IVirtualClient/StartOfDayResponse")> _
    Function StartOfDay(ByVal request As StartOfDayRequest) As StartOfDayResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EndOfDay", ReplyAction:="http://tempuri.org/IVirtualClient/EndOfDayResponse")> _
    Function EndOfDay(ByVal request As EndOfDayRequest) As EndOfDayResponse

    ''' <summary>
    ''' No operation in this contract declares a FaultContract. A fault sent by the service for this
    ''' or any other operation therefore reaches the caller as an untyped FaultException, not a
    ''' FaultException(Of T), and callers that need the detail must read it from the fault message.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetFinancialGrossSales", ReplyAction:="http://tempuri.org/IVirtualClient/GetFinancialGrossSalesResponse")> _
    Function GetFinancialGrossSales(ByVal request As GetFinancialGrossSalesRequest) As GetFinancialGrossSalesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetFinancialTaxes", ReplyAction:="http://tempuri.org/IVirtualClient/GetFinancialTaxesResponse")> _
    Function GetFinancialTaxes(ByVal request As GetFinancialTaxesRequest) As GetFinancialTaxesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetFinancialDiscounts", ReplyAction:="http://tempuri.org/IVirtualClient/GetFinancialDiscountsResponse")> _
    Function GetFinancialDiscounts(ByVal request As GetFinancialDiscountsRequest) As GetFinancialDiscountsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetFinancialAutoGratuities", ReplyAction:="http://tempuri.org/IVirtualClient/GetFinancialAutoGratuitiesResponse")> _
    Function GetFinancialAutoGratuities(ByVal request As GetFinancialAutoGratuitiesRequest) As GetFinancialAutoGratuitiesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetFinancialTransactions", ReplyAction:="http://tempuri.org/IVirtualClient/GetFinancialTransactionsResponse")> _
    Function GetFinancialTransactions(ByVal request As GetFinancialTransactionsRequest) As GetFinancialTransactionsResponse

    ''' <summary>
    ''' Three delete forms follow: by object, by object with subkey, and by app. Each has its own
    ''' Action and request type, so the scope of a deletion is chosen first by which operation is
    ''' called. The lowercase "for" and "with" inside the names are part of the Actions.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DeleteExtendedDataforObject", ReplyAction:="http://tempuri.org/IVirtualClient/DeleteExtendedDataforObjectResponse")> _
    Function DeleteExtendedDataforObject(ByVal request As DeleteExtendedDataforObjectRequest) As DeleteExtendedDataforObjectResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DeleteExtendedDataforObjectwithSubkey", ReplyAction:="http://tempuri.org/IVirtualClient/DeleteExtendedDataforObjectwithSubkeyResponse")> _
    Function DeleteExtendedDataforObjectwithSubkey(ByVal request As DeleteExtendedDataforObjectwithSubkeyRequest) As DeleteExtendedDataforObjectwithSubkeyResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DeleteExtendedDataforApp", ReplyAction:="http://tempuri.org/IVirtualClient/DeleteExtendedDataforAppResponse")> _
    Function DeleteExtendedDataforApp(ByVal request As DeleteExtendedDataforAppRequest) As DeleteExtendedDataforAppResponse

    ''' <summary>
    ''' GetExtendedDataforApp, GetExtendedDataforObject and GetExtendedDataforObjectwithSubkey
    ''' mirror the three delete operations one for one, with the same lowercase "for" and "with". A
    ''' caller that deletes and then reads back makes two independent request-reply exchanges.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetExtendedDataforApp", ReplyAction:="http://tempuri.org/IVirtualClient/GetExtendedDataforAppResponse")> _
    Function GetExtendedDataforApp(ByVal request As GetExtendedDataforAppRequest) As GetExtendedDataforAppResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetExtendedDataforObject", ReplyAction:="http://tempuri.org/IVirtualClient/GetExtendedDataforObjectResponse")> _
    Function GetExtendedDataforObject(ByVal request As GetExtendedDataforObjectRequest) As GetExtendedDataforObjectResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetExtendedDataforObjectwithSubkey", ReplyAction:="http://tempuri.org/IVirtualClient/GetExtendedDataforObjectwithSubkeyResponse")> _
    Function GetExtendedDataforObjectwithSubkey(ByVal request As GetExtendedDataforObjectwithSubkeyRequest) As GetExtendedDataforObjectwithSubkeyResponse

    ''' <summary>
    ''' Four store operations follow: StoreExtendedData plus the Bytes, String and XML forms. The
    ''' service chooses a handler from the Action header before it reads the body, so the operation
    ''' called, with its matching request type, decides which store handler runs. A string value
    ''' sent through the generic StoreExtendedData goes to that operation's handler, not to the
    ''' String one.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/StoreExtendedData", ReplyAction:="http://tempuri.org/IVirtualClient/StoreExtendedDataResponse")> _
    Function StoreExtendedData(ByVal request As StoreExtendedDataRequest) As StoreExtendedDataResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/StoreExtendedDataBytes", ReplyAction:="http://tempuri.org/IVirtualClient/StoreExtendedDataBytesResponse")> _
    Function StoreExtendedDataBytes(ByVal request As StoreExtendedDataBytesRequest) As StoreExtendedDataBytesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/StoreExtendedDataString", ReplyAction:="http://tempuri.org/IVirtualClient/StoreExtendedDataStringResponse")> _
    Function StoreExtendedDataString(ByVal request As StoreExtendedDataStringRequest) As StoreExtendedDataStringResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/StoreExtendedDataXML", ReplyAction:="http://tempuri.org/IVirtualClient/StoreExtendedDataXMLResponse")> _
    Function StoreExtendedDataXML(ByVal request As StoreExtendedDataXMLRequest) As StoreExtendedDataXMLResponse

    ''' <summary>
    ''' A family of loggable-event queries starts here, named for filters by type, ID, event date,
    ''' recorded date and combinations of these, plus one "since Id" form. All are request-reply
    ''' with their own wrappers. The exact casing of each name, including the lowercase leading g on
    ''' most of them, is part of its Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEvents", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventsResponse")> _
    Function getLoggableEvents(ByVal request As getLoggableEventsRequest) As getLoggableEventsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEventsByType", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeResponse")> _
    Function getLoggableEventsByType(ByVal request As getLoggableEventsByTypeRequest) As getLoggableEventsByTypeResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEventsByID", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventsByIDResponse")> _
    Function getLoggableEventsByID(ByVal request As getLoggableEventsByIDRequest) As getLoggableEventsByIDResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeAndID", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeAndIDResponse")> _
    Function getLoggableEventsByTypeAndID(ByVal request As getLoggableEventsByTypeAndIDRequest) As getLoggableEventsByTypeAndIDResponse

    ''' <summary>
    ''' The ByDate forms and the ByRecordedDate forms further down are distinct Actions with
    ''' distinct request types. Swapping one for the other changes which service handler runs, even
    ''' where the two request types happen to carry similar fields.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEventsByDate", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventsByDateResponse")> _
    Function getLoggableEventsByDate(ByVal request As getLoggableEventsByDateRequest) As getLoggableEventsByDateResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeAndDate", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeAndDateResponse")> _
    Function getLoggableEventsByTypeAndDate(ByVal request As getLoggableEventsByTypeAndDateRequest) As getLoggableEventsByTypeAndDateResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeIDAndDate", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeIDAndDateResponse")> _
    Function getLoggableEventsByTypeIDAndDate(ByVal request As getLoggableEventsByTypeIDAndDateRequest) As getLoggableEventsByTypeIDAndDateResponse

    ''' <summary>
    ''' Unlike its neighbours, this name begins with a capital G and ends in "Id" rather than "ID",
    ''' and both spellings are in its Action. Matching is ordinal, so changing the case of either
    ''' part on one side only stops the service from recognizing the call.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetLoggableEventsByTypeSinceId", ReplyAction:="http://tempuri.org/IVirtualClient/GetLoggableEventsByTypeSinceIdResponse")> _
    Function GetLoggableEventsByTypeSinceId(ByVal request As GetLoggableEventsByTypeSinceIdRequest) As GetLoggableEventsByTypeSinceIdResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEventsByRecordedDate", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventsByRecordedDateResponse")> _
    Function getLoggableEventsByRecordedDate(ByVal request As getLoggableEventsByRecordedDateRequest) As getLoggableEventsByRecordedDateResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeAndRecordedDate", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeAndRecordedDateResponse")> _
    Function getLoggableEventsByTypeAndRecordedDate(ByVal request As getLoggableEventsByTypeAndRecordedDateRequest) As getLoggableEventsByTypeAndRecordedDateResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeIDAndRecordedDate", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventsByTypeIDAndRecordedDateResponse")> _
    Function getLoggableEventsByTypeIDAndRecordedDate(ByVal request As getLoggableEventsByTypeIDAndRecordedDateRequest) As getLoggableEventsByTypeIDAndRecordedDateResponse

    ''' <summary>
    ''' editTable, addTable and editTableLayout start with lowercase letters, and that casing is
    ''' carried into their Actions and wrapper type names. Table-area operations further down
    ''' (EditTableArea, addTableArea and the rest) keep their own mixed casing in the same way, and
    ''' none of them may be normalized on one side only.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/editTable", ReplyAction:="http://tempuri.org/IVirtualClient/editTableResponse")> _
    Function editTable(ByVal request As editTableRequest) As editTableResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addTable", ReplyAction:="http://tempuri.org/IVirtualClient/addTableResponse")> _
    Function addTable(ByVal request As addTableRequest) As addTableResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/editTableLayout", ReplyAction:="http://tempuri.org/IVirtualClient/editTableLayoutResponse")> _
    Function editTableLayout(ByVal request As editTableLayoutRequest) As editTableLayoutResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getNoOfPagesForAreaSet", ReplyAction:="http://tempuri.org/IVirtualClient/getNoOfPagesForAreaSetResponse")> _
    Function getNoOfPagesForAreaSet(ByVal request As getNoOfPagesForAreaSetRequest) As getNoOfPagesForAreaSetResponse

    ''' <summary>
    ''' getTableNextLocation and getTableLocationXmlByCoords are separate reads with separate
    ''' response types. The "Xml" casing in the second name is part of its Action, unlike the
    ''' all-caps "XML" in StoreExtendedDataXML.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTableNextLocation", ReplyAction:="http://tempuri.org/IVirtualClient/getTableNextLocationResponse")> _
    Function getTableNextLocation(ByVal request As getTableNextLocationRequest) As getTableNextLocationResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTableLocationXmlByCoords", ReplyAction:="http://tempuri.org/IVirtualClient/getTableLocationXmlByCoordsResponse")> _
    Function getTableLocationXmlByCoords(ByVal request As getTableLocationXmlByCoordsRequest) As getTableLocationXmlByCoordsResponse

    ''' <summary>
    ''' Several preference reads exist as separate operations: getAllPrefsCollection here,
    ''' GetAllPrefsSubcategory and getwsPrefs further down, and getPreference later still. They
    ''' differ in Action, wrapper types and first-letter casing, so none can be reached through
    ''' another's request type.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getAllPrefsCollection", ReplyAction:="http://tempuri.org/IVirtualClient/getAllPrefsCollectionResponse")> _
    Function getAllPrefsCollection(ByVal request As getAllPrefsCollectionRequest) As getAllPrefsCollectionResponse

    ''' <summary>
    ''' Ticket statuses have one read (GetAllTicketStatus) and two writes (AddTicketStatus,
    ''' EditTicketStatus). Each is a separate request-reply exchange, so a caller that adds a status
    ''' and then lists them makes two calls with nothing in the contract tying them together.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllTicketStatus", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllTicketStatusResponse")> _
    Function GetAllTicketStatus(ByVal request As GetAllTicketStatusRequest) As GetAllTicketStatusResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddTicketStatus", ReplyAction:="http://tempuri.org/IVirtualClient/AddTicketStatusResponse")> _
    Function AddTicketStatus(ByVal request As AddTicketStatusRequest) As AddTicketStatusResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditTicketStatus", ReplyAction:="http://tempuri.org/IVirtualClient/EditTicketStatusResponse")> _
    Function EditTicketStatus(ByVal request As EditTicketStatusRequest) As EditTicketStatusResponse

    ''' <summary>
    ''' getDrawerRemovals and EditCashDrawerTransaction name the drawer differently ("Drawer"
    ''' against "CashDrawer") and start with different casing. Both forms are fixed in their
    ''' Actions, as is getDrawersDailyReport further down.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getDrawerRemovals", ReplyAction:="http://tempuri.org/IVirtualClient/getDrawerRemovalsResponse")> _
    Function getDrawerRemovals(ByVal request As getDrawerRemovalsRequest) As getDrawerRemovalsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditCashDrawerTransaction", ReplyAction:="http://tempuri.org/IVirtualClient/EditCashDrawerTransactionResponse")> _
    Function EditCashDrawerTransaction(ByVal request As EditCashDrawerTransactionRequest) As EditCashDrawerTransactionResponse

    ''' <summary>
    ''' getCustomAttrOfDalbelioObjCollection here and getCustomAttrOfDalbelioObjectCollection
    ''' further down differ only by "Obj" against "Object". They are two distinct operations with
    ''' two distinct Actions, and neither can stand in for the other from this side.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getCustomAttrOfDalbelioObjCollection", ReplyAction:="http://tempuri.org/IVirtualClient/getCustomAttrOfDalbelioObjCollectionResponse")> _
    Function getCustomAttrOfDalbelioObjCollection(ByVal request As getCustomAttrOfDalbelioObjCollectionRequest) As getCustomAttrOfDalbelioObjCollectionResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getCustomAttrOfPreferenceCollection", ReplyAction:="http://tempuri.org/IVirtualClient/getCustomAttrOfPreferenceCollectionResponse")> _
    Function getCustomAttrOfPreferenceCollection(ByVal request As getCustomAttrOfPreferenceCollectionRequest) As getCustomAttrOfPreferenceCollectionResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllPrefsSubcategory", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllPrefsSubcategoryResponse")> _
    Function GetAllPrefsSubcategory(ByVal request As GetAllPrefsSubcategoryRequest) As GetAllPrefsSubcategoryResponse

    ''' <summary>
    ''' The "ws" in getwsPrefs is lowercase and runs straight into "Prefs"; the Action and both
    ''' wrapper type names use that exact form.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getwsPrefs", ReplyAction:="http://tempuri.org/IVirtualClient/getwsPrefsResponse")> _
    Function getwsPrefs(ByVal request As getwsPrefsRequest) As getwsPrefsResponse

    ''' <summary>
    ''' Distinct from getCustomAttrOfDalbelioObjCollection above despite the near-identical name.
    ''' See the note there.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getCustomAttrOfDalbelioObjectCollection", ReplyAction:="http://tempuri.org/IVirtualClient/getCustomAttrOfDalbelioObjectCollectionResponse")> _
    Function getCustomAttrOfDalbelioObjectCollection(ByVal request As getCustomAttrOfDalbelioObjectCollectionRequest) As getCustomAttrOfDalbelioObjectCollectionResponse

    ''' <summary>
    ''' LinkChoiceToPrinter here and LinkPrinterToChoice further down name the same pair in opposite
    ''' order but are separate Actions with separate request types, and each reaches only its own
    ''' handler. The same holds for LinkJobToPrinter and LinkPrinterToJob.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkChoiceToPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/LinkChoiceToPrinterResponse")> _
    Function LinkChoiceToPrinter(ByVal request As LinkChoiceToPrinterRequest) As LinkChoiceToPrinterResponse

    ''' <summary>
    ''' Distinct from LinkPrinterToJob further down. Only the Action string decides which handler
    ''' runs, so a caller must use whichever of the two the service handles for its purpose.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkJobToPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/LinkJobToPrinterResponse")> _
    Function LinkJobToPrinter(ByVal request As LinkJobToPrinterRequest) As LinkJobToPrinterResponse

    ''' <summary>
    ''' GetChoicesForPrinter, GetItemsForPrinter and GetJobsForPrinter each pair with an
    ''' UnlinkAll…FromPrinter operation further down. Reading links and clearing links are separate
    ''' calls. The contract declares no transaction flow, so a caller that replaces a printer's
    ''' links does so through independent exchanges that can stop partway.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetChoicesForPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/GetChoicesForPrinterResponse")> _
    Function GetChoicesForPrinter(ByVal request As GetChoicesForPrinterRequest) As GetChoicesForPrinterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetItemsForPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/GetItemsForPrinterResponse")> _
    Function GetItemsForPrinter(ByVal request As GetItemsForPrinterRequest) As GetItemsForPrinterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetJobsForPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/GetJobsForPrinterResponse")> _
    Function GetJobsForPrinter(ByVal request As GetJobsForPrinterRequest) As GetJobsForPrinterResponse

    ''' <summary>
    ''' AddPrinter and EditPrinter follow the Add/Edit pairing used throughout the contract for
    ''' jobs, discounts, courses, revenue centers, taxes and more. The two are distinct Actions with
    ''' distinct request types, so choosing between creating and changing a record is done by
    ''' picking the operation.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/AddPrinterResponse")> _
    Function AddPrinter(ByVal request As AddPrinterRequest) As AddPrinterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/EditPrinterResponse")> _
    Function EditPrinter(ByVal request As EditPrinterRequest) As EditPrinterResponse

    ''' <summary>
    ''' GetWorkShifts, DeleteWorkShift, EditWorkShift and AddWorkShift give work shifts a read, a
    ''' delete, an edit and an add. Each is a separate request-reply Action, and a delete followed
    ''' by a re-read is two exchanges.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetWorkShifts", ReplyAction:="http://tempuri.org/IVirtualClient/GetWorkShiftsResponse")> _
    Function GetWorkShifts(ByVal request As GetWorkShiftsRequest) As GetWorkShiftsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DeleteWorkShift", ReplyAction:="http://tempuri.org/IVirtualClient/DeleteWorkShiftResponse")> _
    Function DeleteWorkShift(ByVal request As DeleteWorkShiftRequest) As DeleteWorkShiftResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditWorkShift", ReplyAction:="http://tempuri.org/IVirtualClient/EditWorkShiftResponse")> _
    Function EditWorkShift(ByVal request As EditWorkShiftRequest) As EditWorkShiftResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddWorkShift", ReplyAction:="http://tempuri.org/IVirtualClient/AddWorkShiftResponse")> _
    Function AddWorkShift(ByVal request As AddWorkShiftRequest) As AddWorkShiftResponse

    ''' <summary>
    ''' GetAllMessages here and GetMessages near the end of the contract are different Actions with
    ''' different wrapper types. The message operations between them (MessageRead,
    ''' MessageUnreadForAll, MessageDeleteForAll, ReadMsgAndKeep, DeleteMessage) are all
    ''' request-reply; none is one-way, even where the name suggests only a mark.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllMessages", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllMessagesResponse")> _
    Function GetAllMessages(ByVal request As GetAllMessagesRequest) As GetAllMessagesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/MessageRead", ReplyAction:="http://tempuri.org/IVirtualClient/MessageReadResponse")> _
    Function MessageRead(ByVal request As MessageReadRequest) As MessageReadResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/MessageUnreadForAll", ReplyAction:="http://tempuri.org/IVirtualClient/MessageUnreadForAllResponse")> _
    Function MessageUnreadForAll(ByVal request As MessageUnreadForAllRequest) As MessageUnreadForAllResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/MessageDeleteForAll", ReplyAction:="http://tempuri.org/IVirtualClient/MessageDeleteForAllResponse")> _
    Function MessageDeleteForAll(ByVal request As MessageDeleteForAllRequest) As MessageDeleteForAllResponse

    ''' <summary>
    ''' ReadMsgAndKeep abbreviates "Msg" where its neighbours spell "Message", and MessageRead puts
    ''' the verb after the noun. These spellings are fixed in the Actions and have to be used as
    ''' written.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ReadMsgAndKeep", ReplyAction:="http://tempuri.org/IVirtualClient/ReadMsgAndKeepResponse")> _
    Function ReadMsgAndKeep(ByVal request As ReadMsgAndKeepRequest) As ReadMsgAndKeepResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DeleteMessage", ReplyAction:="http://tempuri.org/IVirtualClient/DeleteMessageResponse")> _
    Function DeleteMessage(ByVal request As DeleteMessageRequest) As DeleteMessageResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getPreference", ReplyAction:="http://tempuri.org/IVirtualClient/getPreferenceResponse")> _
    Function getPreference(ByVal request As getPreferenceRequest) As getPreferenceResponse

    ''' <summary>
    ''' SendMessage sits apart from the other message operations in the interface, but position has
    ''' no effect on dispatch. Like them, it waits for SendMessageResponse before the call returns.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/SendMessage", ReplyAction:="http://tempuri.org/IVirtualClient/SendMessageResponse")> _
    Function SendMessage(ByVal request As SendMessageRequest) As SendMessageResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditDWPreference", ReplyAction:="http://tempuri.org/IVirtualClient/EditDWPreferenceResponse")> _
    Function EditDWPreference(ByVal request As EditDWPreferenceRequest) As EditDWPreferenceResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ChangePinLength", ReplyAction:="http://tempuri.org/IVirtualClient/ChangePinLengthResponse")> _
    Function ChangePinLength(ByVal request As ChangePinLengthRequest) As ChangePinLengthResponse

    ''' <summary>
    ''' The short lowercase name priGet is carried unchanged into its Action and both wrapper type
    ''' names. Renaming the VB method would not change the Action, which is fixed explicitly, but
    ''' the Action string itself must stay exactly as written.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/priGet", ReplyAction:="http://tempuri.org/IVirtualClient/priGetResponse")> _
    Function priGet(ByVal request As priGetRequest) As priGetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getSettingsFromAddIns", ReplyAction:="http://tempuri.org/IVirtualClient/getSettingsFromAddInsResponse")> _
    Function getSettingsFromAddIns(ByVal request As getSettingsFromAddInsRequest) As getSettingsFromAddInsResponse

    ''' <summary>
    ''' getFastpayAmounts and getFastpayTemplates are two separate reads with separate response
    ''' types; the lowercase "pay" in "Fastpay" is part of both Actions.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getFastpayAmounts", ReplyAction:="http://tempuri.org/IVirtualClient/getFastpayAmountsResponse")> _
    Function getFastpayAmounts(ByVal request As getFastpayAmountsRequest) As getFastpayAmountsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getFastpayTemplates", ReplyAction:="http://tempuri.org/IVirtualClient/getFastpayTemplatesResponse")> _
    Function getFastpayTemplates(ByVal request As getFastpayTemplatesRequest) As getFastpayTemplatesResponse

    ''' <summary>
    ''' getLoggableEventDefinitions, editLoggableEventDefinition and incrementLoggableEventSchema
    ''' are separate calls. No TransactionFlow attribute is declared, so an edit and a schema
    ''' increment, if a caller needs both, succeed or fail independently.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getLoggableEventDefinitions", ReplyAction:="http://tempuri.org/IVirtualClient/getLoggableEventDefinitionsResponse")> _
    Function getLoggableEventDefinitions(ByVal request As getLoggableEventDefinitionsRequest) As getLoggableEventDefinitionsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/editLoggableEventDefinition", ReplyAction:="http://tempuri.org/IVirtualClient/editLoggableEventDefinitionResponse")> _
    Function editLoggableEventDefinition(ByVal request As editLoggableEventDefinitionRequest) As editLoggableEventDefinitionResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/incrementLoggableEventSchema", ReplyAction:="http://tempuri.org/IVirtualClient/incrementLoggableEventSchemaResponse")> _
    Function incrementLoggableEventSchema(ByVal request As incrementLoggableEventSchemaRequest) As incrementLoggableEventSchemaResponse

    ''' <summary>
    ''' AddUser and EditUser further down are separate operations. User reads come as GetAllUsers,
    ''' GetActiveUsers, GetJobedUsers, GetUsers and GetUsersForJob, each its own Action with its own
    ''' response type, so switching between them changes the response type a caller handles.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddUser", ReplyAction:="http://tempuri.org/IVirtualClient/AddUserResponse")> _
    Function AddUser(ByVal request As AddUserRequest) As AddUserResponse

    ''' <summary>
    ''' GetAllDiscountList, GetAllDiscountSets, GetDiscounts and GetDiscountSetContents are distinct
    ''' reads with distinct response types, spread across the interface. Order in the interface does
    ''' not affect dispatch; only the Action strings matter.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllDiscountList", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllDiscountListResponse")> _
    Function GetAllDiscountList(ByVal request As GetAllDiscountListRequest) As GetAllDiscountListResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetDiscountSetContents", ReplyAction:="http://tempuri.org/IVirtualClient/GetDiscountSetContentsResponse")> _
    Function GetDiscountSetContents(ByVal request As GetDiscountSetContentsRequest) As GetDiscountSetContentsResponse

    ''' <summary>
    ''' clearDiscountSet and addDiscountToDiscountSet start lowercase, unlike EditDiscountSet and
    ''' DeleteDiscountSet. Clearing a set and then adding discounts to it takes separate requests,
    ''' and the contract does not group them into one transaction.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/clearDiscountSet", ReplyAction:="http://tempuri.org/IVirtualClient/clearDiscountSetResponse")> _
    Function clearDiscountSet(ByVal request As clearDiscountSetRequest) As clearDiscountSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addDiscountToDiscountSet", ReplyAction:="http://tempuri.org/IVirtualClient/addDiscountToDiscountSetResponse")> _
    Function addDiscountToDiscountSet(ByVal request As addDiscountToDiscountSetRequest) As addDiscountToDiscountSetResponse

    ''' <summary>
    ''' ReorderJob starts with a capital R, while reorderChoiceCats, reorderItemGroups and
    ''' reorderScreenCategory further down start lowercase. Casing is part of each Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ReorderJob", ReplyAction:="http://tempuri.org/IVirtualClient/ReorderJobResponse")> _
    Function ReorderJob(ByVal request As ReorderJobRequest) As ReorderJobResponse

    ''' <summary>
    ''' UnlinkAllPrintersFromJob is the job-side counterpart of UnlinkAllJobsFromPrinter further
    ''' down. The two clear links from opposite ends and are distinct Actions with distinct request
    ''' types.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllPrintersFromJob", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllPrintersFromJobResponse")> _
    Function UnlinkAllPrintersFromJob(ByVal request As UnlinkAllPrintersFromJobRequest) As UnlinkAllPrintersFromJobResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkPrinterToJob", ReplyAction:="http://tempuri.org/IVirtualClient/LinkPrinterToJobResponse")> _
    Function LinkPrinterToJob(ByVal request As LinkPrinterToJobRequest) As LinkPrinterToJobResponse

    ''' <summary>
    ''' GetPrintersForJob reads from the job side what GetJobsForPrinter reads from the printer
    ''' side. Each returns its own response type, so code written against one cannot read the
    ''' other's result.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetPrintersForJob", ReplyAction:="http://tempuri.org/IVirtualClient/GetPrintersForJobResponse")> _
    Function GetPrintersForJob(ByVal request As GetPrintersForJobRequest) As GetPrintersForJobResponse

    ''' <summary>
    ''' GetAllReasons is named for reasons in general, while its add and edit partners name void
    ''' reasons. They remain separate Actions whose request and response types don't overlap.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllReasons", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllReasonsResponse")> _
    Function GetAllReasons(ByVal request As GetAllReasonsRequest) As GetAllReasonsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddVoidReason", ReplyAction:="http://tempuri.org/IVirtualClient/AddVoidReasonResponse")> _
    Function AddVoidReason(ByVal request As AddVoidReasonRequest) As AddVoidReasonResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditVoidReason", ReplyAction:="http://tempuri.org/IVirtualClient/EditVoidReasonResponse")> _
    Function EditVoidReason(ByVal request As EditVoidReasonRequest) As EditVoidReasonResponse

    ''' <summary>
    ''' Jobs are linked from many sides through separate operations in this contract: printers,
    ''' users, revenue centers, area sets, category sets, tender types, discount sets and default
    ''' sections. Each link and its matching unlink or unmap is its own Action, so keeping both ends
    ''' consistent falls to the caller and the service.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddJob", ReplyAction:="http://tempuri.org/IVirtualClient/AddJobResponse")> _
    Function AddJob(ByVal request As AddJobRequest) As AddJobResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditJob", ReplyAction:="http://tempuri.org/IVirtualClient/EditJobResponse")> _
    Function EditJob(ByVal request As EditJobRequest) As EditJobResponse

    ''' <summary>
    ''' GetFreshSheet, ClearFreshSheet and setFreshItemQty form a read, a clear and a per-item set.
    ''' The lowercase "s" in setFreshItemQty carries into its Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetFreshSheet", ReplyAction:="http://tempuri.org/IVirtualClient/GetFreshSheetResponse")> _
    Function GetFreshSheet(ByVal request As GetFreshSheetRequest) As GetFreshSheetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ClearFreshSheet", ReplyAction:="http://tempuri.org/IVirtualClient/ClearFreshSheetResponse")> _
    Function ClearFreshSheet(ByVal request As ClearFreshSheetRequest) As ClearFreshSheetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/setFreshItemQty", ReplyAction:="http://tempuri.org/IVirtualClient/setFreshItemQtyResponse")> _
    Function setFreshItemQty(ByVal request As setFreshItemQtyRequest) As setFreshItemQtyResponse

    ''' <summary>
    ''' Items and price groups are linked to a discount and unlinked from it by separate operations,
    ''' and read back by GetItemsForDiscount and GetPGForDiscount. The price-group read uses the
    ''' abbreviation PG in its Action, while the link and unlink names spell out PriceGroup; both
    ''' forms are fixed.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddDiscount", ReplyAction:="http://tempuri.org/IVirtualClient/AddDiscountResponse")> _
    Function AddDiscount(ByVal request As AddDiscountRequest) As AddDiscountResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditDiscount", ReplyAction:="http://tempuri.org/IVirtualClient/EditDiscountResponse")> _
    Function EditDiscount(ByVal request As EditDiscountRequest) As EditDiscountResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllItemsFromDiscount", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllItemsFromDiscountResponse")> _
    Function UnlinkAllItemsFromDiscount(ByVal request As UnlinkAllItemsFromDiscountRequest) As UnlinkAllItemsFromDiscountResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllPriceGroupsFromDiscount", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllPriceGroupsFromDiscountResponse")> _
    Function UnlinkAllPriceGroupsFromDiscount(ByVal request As UnlinkAllPriceGroupsFromDiscountRequest) As UnlinkAllPriceGroupsFromDiscountResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkItemToDiscount", ReplyAction:="http://tempuri.org/IVirtualClient/LinkItemToDiscountResponse")> _
    Function LinkItemToDiscount(ByVal request As LinkItemToDiscountRequest) As LinkItemToDiscountResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkPriceGroupToDiscount", ReplyAction:="http://tempuri.org/IVirtualClient/LinkPriceGroupToDiscountResponse")> _
    Function LinkPriceGroupToDiscount(ByVal request As LinkPriceGroupToDiscountRequest) As LinkPriceGroupToDiscountResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetItemsForDiscount", ReplyAction:="http://tempuri.org/IVirtualClient/GetItemsForDiscountResponse")> _
    Function GetItemsForDiscount(ByVal request As GetItemsForDiscountRequest) As GetItemsForDiscountResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetPGForDiscount", ReplyAction:="http://tempuri.org/IVirtualClient/GetPGForDiscountResponse")> _
    Function GetPGForDiscount(ByVal request As GetPGForDiscountRequest) As GetPGForDiscountResponse

    ''' <summary>
    ''' UnlinkAllChoicesFromPrinter, UnlinkAllItemsFromPrinter and UnlinkAllJobsFromPrinter each
    ''' clear one kind of link from a printer. Clearing all three kinds takes three independent
    ''' calls.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllChoicesFromPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllChoicesFromPrinterResponse")> _
    Function UnlinkAllChoicesFromPrinter(ByVal request As UnlinkAllChoicesFromPrinterRequest) As UnlinkAllChoicesFromPrinterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllItemsFromPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllItemsFromPrinterResponse")> _
    Function UnlinkAllItemsFromPrinter(ByVal request As UnlinkAllItemsFromPrinterRequest) As UnlinkAllItemsFromPrinterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllJobsFromPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllJobsFromPrinterResponse")> _
    Function UnlinkAllJobsFromPrinter(ByVal request As UnlinkAllJobsFromPrinterRequest) As UnlinkAllJobsFromPrinterResponse

    ''' <summary>
    ''' Discount-set operations are spread across the contract: EditDiscountSet here,
    ''' DeleteDiscountSet a little further on, AddDiscountSet after the report operations, and
    ''' GetAllDiscountSets among the tender-type calls. Their placement has no effect on the wire.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditDiscountSet", ReplyAction:="http://tempuri.org/IVirtualClient/EditDiscountSetResponse")> _
    Function EditDiscountSet(ByVal request As EditDiscountSetRequest) As EditDiscountSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllLookUp", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllLookUpResponse")> _
    Function GetAllLookUp(ByVal request As GetAllLookUpRequest) As GetAllLookUpResponse

    ''' <summary>
    ''' Tender types have AddTenderType here and three reads: GetFinancialTenderTypeList,
    ''' GetAllTenderTypes and GetTenderTypes. These are four separate Actions with their own
    ''' response types, so choosing a read means checking which response type the caller expects.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddTenderType", ReplyAction:="http://tempuri.org/IVirtualClient/AddTenderTypeResponse")> _
    Function AddTenderType(ByVal request As AddTenderTypeRequest) As AddTenderTypeResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetRestaurantName", ReplyAction:="http://tempuri.org/IVirtualClient/GetRestaurantNameResponse")> _
    Function GetRestaurantName(ByVal request As GetRestaurantNameRequest) As GetRestaurantNameResponse

    ''' <summary>
    ''' GetDSForReport (capital F in "For") and GetDSforFlexReport (lowercase f) differ in casing as
    ''' well as in the word Flex. Both spellings are fixed in their Actions and must be kept
    ''' exactly.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetDSForReport", ReplyAction:="http://tempuri.org/IVirtualClient/GetDSForReportResponse")> _
    Function GetDSForReport(ByVal request As GetDSForReportRequest) As GetDSForReportResponse

    ''' <summary>
    ''' addFavoriteReport here and deleteFavoriteReport further on both start lowercase; each is a
    ''' separate request-reply call with its own wrapper types.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addFavoriteReport", ReplyAction:="http://tempuri.org/IVirtualClient/addFavoriteReportResponse")> _
    Function addFavoriteReport(ByVal request As addFavoriteReportRequest) As addFavoriteReportResponse

    ''' <summary>
    ''' DeleteDiscountSet, DeleteSectionSet and DeleteCategorySet are named for three different
    ''' kinds of set. Each has its own request type, so none of them can be used to reach another's
    ''' handler.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DeleteDiscountSet", ReplyAction:="http://tempuri.org/IVirtualClient/DeleteDiscountSetResponse")> _
    Function DeleteDiscountSet(ByVal request As DeleteDiscountSetRequest) As DeleteDiscountSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DeleteSectionSet", ReplyAction:="http://tempuri.org/IVirtualClient/DeleteSectionSetResponse")> _
    Function DeleteSectionSet(ByVal request As DeleteSectionSetRequest) As DeleteSectionSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DeleteCategorySet", ReplyAction:="http://tempuri.org/IVirtualClient/DeleteCategorySetResponse")> _
    Function DeleteCategorySet(ByVal request As DeleteCategorySetRequest) As DeleteCategorySetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/deleteFavoriteReport", ReplyAction:="http://tempuri.org/IVirtualClient/deleteFavoriteReportResponse")> _
    Function deleteFavoriteReport(ByVal request As deleteFavoriteReportRequest) As deleteFavoriteReportResponse

    ''' <summary>
    ''' GetRevCenter abbreviates what GetAllRevenueCenters, AddRevenueCenter and EditRevenueCenter
    ''' spell out, and the link operations use RevCenter too. Each abbreviation is part of its
    ''' Action and stays as written.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetRevCenter", ReplyAction:="http://tempuri.org/IVirtualClient/GetRevCenterResponse")> _
    Function GetRevCenter(ByVal request As GetRevCenterRequest) As GetRevCenterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetActiveUsers", ReplyAction:="http://tempuri.org/IVirtualClient/GetActiveUsersResponse")> _
    Function GetActiveUsers(ByVal request As GetActiveUsersRequest) As GetActiveUsersResponse

    ''' <summary>
    ''' Three daily-report operations exist with different first-letter casing: GetDailyReport and
    ''' GetUsersDailyReport here, and getDrawersDailyReport further down with a lowercase g. Each
    ''' casing is fixed in its Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetDailyReport", ReplyAction:="http://tempuri.org/IVirtualClient/GetDailyReportResponse")> _
    Function GetDailyReport(ByVal request As GetDailyReportRequest) As GetDailyReportResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetUsersDailyReport", ReplyAction:="http://tempuri.org/IVirtualClient/GetUsersDailyReportResponse")> _
    Function GetUsersDailyReport(ByVal request As GetUsersDailyReportRequest) As GetUsersDailyReportResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllUsers", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllUsersResponse")> _
    Function GetAllUsers(ByVal request As GetAllUsersRequest) As GetAllUsersResponse

    ''' <summary>
    ''' The spelling "Jobed" is part of this Action and of both wrapper type names, and must be
    ''' matched exactly on both sides.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetJobedUsers", ReplyAction:="http://tempuri.org/IVirtualClient/GetJobedUsersResponse")> _
    Function GetJobedUsers(ByVal request As GetJobedUsersRequest) As GetJobedUsersResponse

    ''' <summary>
    ''' Security operations follow: GetSecurityTemplate, getPinApplicableFunctions and
    ''' saveSecurityTemplateSettings, then the per-user reads and links further down. Each is an
    ''' independent request-reply call, with casing that varies by operation.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetSecurityTemplate", ReplyAction:="http://tempuri.org/IVirtualClient/GetSecurityTemplateResponse")> _
    Function GetSecurityTemplate(ByVal request As GetSecurityTemplateRequest) As GetSecurityTemplateResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getPinApplicableFunctions", ReplyAction:="http://tempuri.org/IVirtualClient/getPinApplicableFunctionsResponse")> _
    Function getPinApplicableFunctions(ByVal request As getPinApplicableFunctionsRequest) As getPinApplicableFunctionsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/saveSecurityTemplateSettings", ReplyAction:="http://tempuri.org/IVirtualClient/saveSecurityTemplateSettingsResponse")> _
    Function saveSecurityTemplateSettings(ByVal request As saveSecurityTemplateSettingsRequest) As saveSecurityTemplateSettingsResponse

    ''' <summary>
    ''' UnlinkJobsFromUser and LinkJobToUser are separate Actions; the contract does not tie an
    ''' unlink and the links that follow it into one unit of work.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkJobsFromUser", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkJobsFromUserResponse")> _
    Function UnlinkJobsFromUser(ByVal request As UnlinkJobsFromUserRequest) As UnlinkJobsFromUserResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkJobToUser", ReplyAction:="http://tempuri.org/IVirtualClient/LinkJobToUserResponse")> _
    Function LinkJobToUser(ByVal request As LinkJobToUserRequest) As LinkJobToUserResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getDrawersDailyReport", ReplyAction:="http://tempuri.org/IVirtualClient/getDrawersDailyReportResponse")> _
    Function getDrawersDailyReport(ByVal request As getDrawersDailyReportRequest) As getDrawersDailyReportResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getJobsForUser", ReplyAction:="http://tempuri.org/IVirtualClient/getJobsForUserResponse")> _
    Function getJobsForUser(ByVal request As getJobsForUserRequest) As getJobsForUserResponse

    ''' <summary>
    ''' getSecuritySettingsForUser, LinkSecSettingToUser and UnlinkSecSettingFromUser name the same
    ''' settings as "SecuritySettings" and "SecSetting". Each spelling belongs to its own Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getSecuritySettingsForUser", ReplyAction:="http://tempuri.org/IVirtualClient/getSecuritySettingsForUserResponse")> _
    Function getSecuritySettingsForUser(ByVal request As getSecuritySettingsForUserRequest) As getSecuritySettingsForUserResponse

    ''' <summary>
    ''' The doubled "getGet" prefix is part of both the Action and the wrapper type names and must
    ''' be kept verbatim on both sides.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getGetDisplayNameOfSecurity", ReplyAction:="http://tempuri.org/IVirtualClient/getGetDisplayNameOfSecurityResponse")> _
    Function getGetDisplayNameOfSecurity(ByVal request As getGetDisplayNameOfSecurityRequest) As getGetDisplayNameOfSecurityResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkSecSettingToUser", ReplyAction:="http://tempuri.org/IVirtualClient/LinkSecSettingToUserResponse")> _
    Function LinkSecSettingToUser(ByVal request As LinkSecSettingToUserRequest) As LinkSecSettingToUserResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkSecSettingFromUser", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkSecSettingFromUserResponse")> _
    Function UnlinkSecSettingFromUser(ByVal request As UnlinkSecSettingFromUserRequest) As UnlinkSecSettingFromUserResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditUser", ReplyAction:="http://tempuri.org/IVirtualClient/EditUserResponse")> _
    Function EditUser(ByVal request As EditUserRequest) As EditUserResponse

    ''' <summary>
    ''' UnlinkJobsFromRevCenter and LinkJobToRevCenter form the revenue-center side of the job
    ''' links. They are separate exchanges with no declared transaction between them.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkJobsFromRevCenter", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkJobsFromRevCenterResponse")> _
    Function UnlinkJobsFromRevCenter(ByVal request As UnlinkJobsFromRevCenterRequest) As UnlinkJobsFromRevCenterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkJobToRevCenter", ReplyAction:="http://tempuri.org/IVirtualClient/LinkJobToRevCenterResponse")> _
    Function LinkJobToRevCenter(ByVal request As LinkJobToRevCenterRequest) As LinkJobToRevCenterResponse

    ''' <summary>
    ''' Area-set operations use mixed verbs: GetJobsInAreaSet, UnlinkSectionsFromAreaSet,
    ''' UnMapJobsFromAreaSet (capital M), AddAreaToAreaSet and AddJobToAreaSet. The capital M
    ''' differs from UnmapJobsForCategorySet later on. Each spelling belongs to its own Action, and
    ''' neither may be normalized.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetJobsInAreaSet", ReplyAction:="http://tempuri.org/IVirtualClient/GetJobsInAreaSetResponse")> _
    Function GetJobsInAreaSet(ByVal request As GetJobsInAreaSetRequest) As GetJobsInAreaSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkSectionsFromAreaSet", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkSectionsFromAreaSetResponse")> _
    Function UnlinkSectionsFromAreaSet(ByVal request As UnlinkSectionsFromAreaSetRequest) As UnlinkSectionsFromAreaSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnMapJobsFromAreaSet", ReplyAction:="http://tempuri.org/IVirtualClient/UnMapJobsFromAreaSetResponse")> _
    Function UnMapJobsFromAreaSet(ByVal request As UnMapJobsFromAreaSetRequest) As UnMapJobsFromAreaSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddAreaToAreaSet", ReplyAction:="http://tempuri.org/IVirtualClient/AddAreaToAreaSetResponse")> _
    Function AddAreaToAreaSet(ByVal request As AddAreaToAreaSetRequest) As AddAreaToAreaSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddJobToAreaSet", ReplyAction:="http://tempuri.org/IVirtualClient/AddJobToAreaSetResponse")> _
    Function AddJobToAreaSet(ByVal request As AddJobToAreaSetRequest) As AddJobToAreaSetResponse

    ''' <summary>
    ''' Section sets have add and edit here and DeleteSectionSet earlier. AddDefaultSectionToJob and
    ''' RemoveDefaultSectionFromJob further down are named for their link to jobs, and each is again
    ''' its own Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddSectionSet", ReplyAction:="http://tempuri.org/IVirtualClient/AddSectionSetResponse")> _
    Function AddSectionSet(ByVal request As AddSectionSetRequest) As AddSectionSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditSectionSet", ReplyAction:="http://tempuri.org/IVirtualClient/EditSectionSetResponse")> _
    Function EditSectionSet(ByVal request As EditSectionSetRequest) As EditSectionSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllTenderTypes", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllTenderTypesResponse")> _
    Function GetAllTenderTypes(ByVal request As GetAllTenderTypesRequest) As GetAllTenderTypesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllDiscountSets", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllDiscountSetsResponse")> _
    Function GetAllDiscountSets(ByVal request As GetAllDiscountSetsRequest) As GetAllDiscountSetsResponse

    ''' <summary>
    ''' GetJobsForTenderType, UnlinkJobsFromTenderType and LinkJobToTenderType follow the same read,
    ''' clear and link pattern as the discount-set trio right after them and the revenue-center pair
    ''' before them.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetJobsForTenderType", ReplyAction:="http://tempuri.org/IVirtualClient/GetJobsForTenderTypeResponse")> _
    Function GetJobsForTenderType(ByVal request As GetJobsForTenderTypeRequest) As GetJobsForTenderTypeResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkJobsFromTenderType", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkJobsFromTenderTypeResponse")> _
    Function UnlinkJobsFromTenderType(ByVal request As UnlinkJobsFromTenderTypeRequest) As UnlinkJobsFromTenderTypeResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkJobToTenderType", ReplyAction:="http://tempuri.org/IVirtualClient/LinkJobToTenderTypeResponse")> _
    Function LinkJobToTenderType(ByVal request As LinkJobToTenderTypeRequest) As LinkJobToTenderTypeResponse

    ''' <summary>
    ''' GetJobsForDiscounts is plural and names Discounts, while its unlink and link partners name
    ''' DiscountSet. The name, Action and types stay as declared.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetJobsForDiscounts", ReplyAction:="http://tempuri.org/IVirtualClient/GetJobsForDiscountsResponse")> _
    Function GetJobsForDiscounts(ByVal request As GetJobsForDiscountsRequest) As GetJobsForDiscountsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkJobsFromDiscountSet", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkJobsFromDiscountSetResponse")> _
    Function UnlinkJobsFromDiscountSet(ByVal request As UnlinkJobsFromDiscountSetRequest) As UnlinkJobsFromDiscountSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkJobToDiscountSet", ReplyAction:="http://tempuri.org/IVirtualClient/LinkJobToDiscountSetResponse")> _
    Function LinkJobToDiscountSet(ByVal request As LinkJobToDiscountSetRequest) As LinkJobToDiscountSetResponse

    ''' <summary>
    ''' GetFlexReports and GetDSforFlexReport sit beside GetAllReports and GetSingleReport. The
    ''' output operations that follow (HTML from file, HTML, Xlsx, CSV, PDF, RTF) are one Action per
    ''' format, each with its own response type, so the output format is chosen by which operation
    ''' is called.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetFlexReports", ReplyAction:="http://tempuri.org/IVirtualClient/GetFlexReportsResponse")> _
    Function GetFlexReports(ByVal request As GetFlexReportsRequest) As GetFlexReportsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetDSforFlexReport", ReplyAction:="http://tempuri.org/IVirtualClient/GetDSforFlexReportResponse")> _
    Function GetDSforFlexReport(ByVal request As GetDSforFlexReportRequest) As GetDSforFlexReportResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllReports", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllReportsResponse")> _
    Function GetAllReports(ByVal request As GetAllReportsRequest) As GetAllReportsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetSingleReport", ReplyAction:="http://tempuri.org/IVirtualClient/GetSingleReportResponse")> _
    Function GetSingleReport(ByVal request As GetSingleReportRequest) As GetSingleReportResponse

    ''' <summary>
    ''' GetHTMLFromFile writes HTML in capitals, while GetReportHtml uses "Html"; the two are
    ''' distinct operations, and each casing is part of its Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetHTMLFromFile", ReplyAction:="http://tempuri.org/IVirtualClient/GetHTMLFromFileResponse")> _
    Function GetHTMLFromFile(ByVal request As GetHTMLFromFileRequest) As GetHTMLFromFileResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetReportHtml", ReplyAction:="http://tempuri.org/IVirtualClient/GetReportHtmlResponse")> _
    Function GetReportHtml(ByVal request As GetReportHtmlRequest) As GetReportHtmlResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetReportXlsx", ReplyAction:="http://tempuri.org/IVirtualClient/GetReportXlsxResponse")> _
    Function GetReportXlsx(ByVal request As GetReportXlsxRequest) As GetReportXlsxResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetReportCSV", ReplyAction:="http://tempuri.org/IVirtualClient/GetReportCSVResponse")> _
    Function GetReportCSV(ByVal request As GetReportCSVRequest) As GetReportCSVResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetReportPDF", ReplyAction:="http://tempuri.org/IVirtualClient/GetReportPDFResponse")> _
    Function GetReportPDF(ByVal request As GetReportPDFRequest) As GetReportPDFResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetReportRTF", ReplyAction:="http://tempuri.org/IVirtualClient/GetReportRTFResponse")> _
    Function GetReportRTF(ByVal request As GetReportRTFRequest) As GetReportRTFResponse

    ''' <summary>
    ''' AddDiscountSet completes the discount-set operations scattered through the interface.
    ''' Creating a set and linking jobs or discounts to it are separate calls.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddDiscountSet", ReplyAction:="http://tempuri.org/IVirtualClient/AddDiscountSetResponse")> _
    Function AddDiscountSet(ByVal request As AddDiscountSetRequest) As AddDiscountSetResponse

    ''' <summary>
    ''' Course and course-group operations cover reads, add and edit, and links in both directions,
    ''' including item groups linked to courses and to course groups through their own Link and
    ''' Unlink pairs. Each direction is a separate Action with a separate request type.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetItemGroupsForCourse", ReplyAction:="http://tempuri.org/IVirtualClient/GetItemGroupsForCourseResponse")> _
    Function GetItemGroupsForCourse(ByVal request As GetItemGroupsForCourseRequest) As GetItemGroupsForCourseResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllCourses", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllCoursesResponse")> _
    Function GetAllCourses(ByVal request As GetAllCoursesRequest) As GetAllCoursesResponse

    ''' <summary>
    ''' UnlinkCourseGroupFromCourse and UnlinkCoursesFromCourseGroup work from opposite ends of the
    ''' same pairing and have separate Actions. GetCourseGroupsForCourse and GetCoursesInCourseGroup
    ''' are the matching reads from each end.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkCourseGroupFromCourse", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkCourseGroupFromCourseResponse")> _
    Function UnlinkCourseGroupFromCourse(ByVal request As UnlinkCourseGroupFromCourseRequest) As UnlinkCourseGroupFromCourseResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkCourseToCourseGroup", ReplyAction:="http://tempuri.org/IVirtualClient/LinkCourseToCourseGroupResponse")> _
    Function LinkCourseToCourseGroup(ByVal request As LinkCourseToCourseGroupRequest) As LinkCourseToCourseGroupResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkItemGroupFromCourse", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkItemGroupFromCourseResponse")> _
    Function UnlinkItemGroupFromCourse(ByVal request As UnlinkItemGroupFromCourseRequest) As UnlinkItemGroupFromCourseResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkItemGroupToCourse", ReplyAction:="http://tempuri.org/IVirtualClient/LinkItemGroupToCourseResponse")> _
    Function LinkItemGroupToCourse(ByVal request As LinkItemGroupToCourseRequest) As LinkItemGroupToCourseResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddCourse", ReplyAction:="http://tempuri.org/IVirtualClient/AddCourseResponse")> _
    Function AddCourse(ByVal request As AddCourseRequest) As AddCourseResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditCourse", ReplyAction:="http://tempuri.org/IVirtualClient/EditCourseResponse")> _
    Function EditCourse(ByVal request As EditCourseRequest) As EditCourseResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddCourseGroup", ReplyAction:="http://tempuri.org/IVirtualClient/AddCourseGroupResponse")> _
    Function AddCourseGroup(ByVal request As AddCourseGroupRequest) As AddCourseGroupResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditCourseGroup", ReplyAction:="http://tempuri.org/IVirtualClient/EditCourseGroupResponse")> _
    Function EditCourseGroup(ByVal request As EditCourseGroupRequest) As EditCourseGroupResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllCourseGroups", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllCourseGroupsResponse")> _
    Function GetAllCourseGroups(ByVal request As GetAllCourseGroupsRequest) As GetAllCourseGroupsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetCoursesInCourseGroup", ReplyAction:="http://tempuri.org/IVirtualClient/GetCoursesInCourseGroupResponse")> _
    Function GetCoursesInCourseGroup(ByVal request As GetCoursesInCourseGroupRequest) As GetCoursesInCourseGroupResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetItemGroupsForCourseGroup", ReplyAction:="http://tempuri.org/IVirtualClient/GetItemGroupsForCourseGroupResponse")> _
    Function GetItemGroupsForCourseGroup(ByVal request As GetItemGroupsForCourseGroupRequest) As GetItemGroupsForCourseGroupResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkCoursesFromCourseGroup", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkCoursesFromCourseGroupResponse")> _
    Function UnlinkCoursesFromCourseGroup(ByVal request As UnlinkCoursesFromCourseGroupRequest) As UnlinkCoursesFromCourseGroupResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkItemGroupFromCourseGroup", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkItemGroupFromCourseGroupResponse")> _
    Function UnlinkItemGroupFromCourseGroup(ByVal request As UnlinkItemGroupFromCourseGroupRequest) As UnlinkItemGroupFromCourseGroupResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkItemGroupToCourseGroup", ReplyAction:="http://tempuri.org/IVirtualClient/LinkItemGroupToCourseGroupResponse")> _
    Function LinkItemGroupToCourseGroup(ByVal request As LinkItemGroupToCourseGroupRequest) As LinkItemGroupToCourseGroupResponse

    ''' <summary>
    ''' GetAllRevenueCenters, GetAllAreaSets and GetAreaSetContents are independent reads. A caller
    ''' that lists area sets and then reads one set's contents makes two exchanges, with nothing
    ''' held between them by the contract.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllRevenueCenters", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllRevenueCentersResponse")> _
    Function GetAllRevenueCenters(ByVal request As GetAllRevenueCentersRequest) As GetAllRevenueCentersResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllAreaSets", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllAreaSetsResponse")> _
    Function GetAllAreaSets(ByVal request As GetAllAreaSetsRequest) As GetAllAreaSetsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAreaSetContents", ReplyAction:="http://tempuri.org/IVirtualClient/GetAreaSetContentsResponse")> _
    Function GetAreaSetContents(ByVal request As GetAreaSetContentsRequest) As GetAreaSetContentsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddRevenueCenter", ReplyAction:="http://tempuri.org/IVirtualClient/AddRevenueCenterResponse")> _
    Function AddRevenueCenter(ByVal request As AddRevenueCenterRequest) As AddRevenueCenterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditRevenueCenter", ReplyAction:="http://tempuri.org/IVirtualClient/EditRevenueCenterResponse")> _
    Function EditRevenueCenter(ByVal request As EditRevenueCenterRequest) As EditRevenueCenterResponse

    ''' <summary>
    ''' EditTableArea and EditTableAreaLayout are separate operations. The table-area background can
    ''' be set two ways, by URL or by Base64 string, through two separate Actions, so the form of
    ''' the image data decides which operation to call.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditTableArea", ReplyAction:="http://tempuri.org/IVirtualClient/EditTableAreaResponse")> _
    Function EditTableArea(ByVal request As EditTableAreaRequest) As EditTableAreaResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditTableAreaLayout", ReplyAction:="http://tempuri.org/IVirtualClient/EditTableAreaLayoutResponse")> _
    Function EditTableAreaLayout(ByVal request As EditTableAreaLayoutRequest) As EditTableAreaLayoutResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditTableAreaBackgroundByURL", ReplyAction:="http://tempuri.org/IVirtualClient/EditTableAreaBackgroundByURLResponse")> _
    Function EditTableAreaBackgroundByURL(ByVal request As EditTableAreaBackgroundByURLRequest) As EditTableAreaBackgroundByURLResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditTableAreaBackgroundByBase64String", ReplyAction:="http://tempuri.org/IVirtualClient/EditTableAreaBackgroundByBase64StringResponse")> _
    Function EditTableAreaBackgroundByBase64String(ByVal request As EditTableAreaBackgroundByBase64StringRequest) As EditTableAreaBackgroundByBase64StringResponse

    ''' <summary>
    ''' addTableArea starts lowercase, unlike the EditTableArea operations around it, and that
    ''' casing is part of its Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addTableArea", ReplyAction:="http://tempuri.org/IVirtualClient/addTableAreaResponse")> _
    Function addTableArea(ByVal request As addTableAreaRequest) As addTableAreaResponse

    ''' <summary>
    ''' UnlinkTableAreaFromRevCenter and LinkTableAreaToRevCenter join table areas to revenue
    ''' centers. Like the other link pairs, they are independent request-reply calls.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkTableAreaFromRevCenter", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkTableAreaFromRevCenterResponse")> _
    Function UnlinkTableAreaFromRevCenter(ByVal request As UnlinkTableAreaFromRevCenterRequest) As UnlinkTableAreaFromRevCenterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkTableAreaToRevCenter", ReplyAction:="http://tempuri.org/IVirtualClient/LinkTableAreaToRevCenterResponse")> _
    Function LinkTableAreaToRevCenter(ByVal request As LinkTableAreaToRevCenterRequest) As LinkTableAreaToRevCenterResponse

    ''' <summary>
    ''' Because the naming convention appends Request and Response to the operation name, this
    ''' operation's reply type ends in ResponseResponse and its ReplyAction ends the same way. The
    ''' doubled suffix is expected and must not be shortened.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ValidateResponse", ReplyAction:="http://tempuri.org/IVirtualClient/ValidateResponseResponse")> _
    Function ValidateResponse(ByVal request As ValidateResponseRequest) As ValidateResponseResponse

    ''' <summary>
    ''' Choice links come in three kinds, each with an unlink-all and a link operation: printers,
    ''' sub-choice categories and choice categories. Each of these is its own Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllPrintersFromChoice", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllPrintersFromChoiceResponse")> _
    Function UnlinkAllPrintersFromChoice(ByVal request As UnlinkAllPrintersFromChoiceRequest) As UnlinkAllPrintersFromChoiceResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkPrinterToChoice", ReplyAction:="http://tempuri.org/IVirtualClient/LinkPrinterToChoiceResponse")> _
    Function LinkPrinterToChoice(ByVal request As LinkPrinterToChoiceRequest) As LinkPrinterToChoiceResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkSubChoiceCategoryToChoice", ReplyAction:="http://tempuri.org/IVirtualClient/LinkSubChoiceCategoryToChoiceResponse")> _
    Function LinkSubChoiceCategoryToChoice(ByVal request As LinkSubChoiceCategoryToChoiceRequest) As LinkSubChoiceCategoryToChoiceResponse

    ''' <summary>
    ''' UnlinkAllSubChoiceCategoryFromChoice and UnlinkAllChoiceCategoryFromChoice differ only by
    ''' "Sub". They have separate Actions and separate request types, so using one never reaches the
    ''' other's handler.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllSubChoiceCategoryFromChoice", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllSubChoiceCategoryFromChoiceResponse")> _
    Function UnlinkAllSubChoiceCategoryFromChoice(ByVal request As UnlinkAllSubChoiceCategoryFromChoiceRequest) As UnlinkAllSubChoiceCategoryFromChoiceResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllChoiceCategoryFromChoice", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllChoiceCategoryFromChoiceResponse")> _
    Function UnlinkAllChoiceCategoryFromChoice(ByVal request As UnlinkAllChoiceCategoryFromChoiceRequest) As UnlinkAllChoiceCategoryFromChoiceResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkChoiceCategoryToChoice", ReplyAction:="http://tempuri.org/IVirtualClient/LinkChoiceCategoryToChoiceResponse")> _
    Function LinkChoiceCategoryToChoice(ByVal request As LinkChoiceCategoryToChoiceRequest) As LinkChoiceCategoryToChoiceResponse

    ''' <summary>
    ''' EditItemGroup and EditChoice are edits only; AddItemGroup and AddChoice appear further down
    ''' as separate Actions.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditItemGroup", ReplyAction:="http://tempuri.org/IVirtualClient/EditItemGroupResponse")> _
    Function EditItemGroup(ByVal request As EditItemGroupRequest) As EditItemGroupResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditChoice", ReplyAction:="http://tempuri.org/IVirtualClient/EditChoiceResponse")> _
    Function EditChoice(ByVal request As EditChoiceRequest) As EditChoiceResponse

    ''' <summary>
    ''' Tax links run both ways with separate Actions: unlink-all and link from the revenue-class
    ''' side, UnlinkAllRevClassFromTax from the tax side, and UnlinkMenuItemsFromTax with
    ''' LinkTaxToMenuItem for menu items. The reads GetTaxesForRevClass, GetRevClassesForTax,
    ''' GetItemsForTax and getHiddenTaxesForItem are each distinct operations too.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllTaxesFromRevClass", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllTaxesFromRevClassResponse")> _
    Function UnlinkAllTaxesFromRevClass(ByVal request As UnlinkAllTaxesFromRevClassRequest) As UnlinkAllTaxesFromRevClassResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkTaxToRevClass", ReplyAction:="http://tempuri.org/IVirtualClient/LinkTaxToRevClassResponse")> _
    Function LinkTaxToRevClass(ByVal request As LinkTaxToRevClassRequest) As LinkTaxToRevClassResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkMenuItemsFromTax", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkMenuItemsFromTaxResponse")> _
    Function UnlinkMenuItemsFromTax(ByVal request As UnlinkMenuItemsFromTaxRequest) As UnlinkMenuItemsFromTaxResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllRevClassFromTax", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllRevClassFromTaxResponse")> _
    Function UnlinkAllRevClassFromTax(ByVal request As UnlinkAllRevClassFromTaxRequest) As UnlinkAllRevClassFromTaxResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkTaxToMenuItem", ReplyAction:="http://tempuri.org/IVirtualClient/LinkTaxToMenuItemResponse")> _
    Function LinkTaxToMenuItem(ByVal request As LinkTaxToMenuItemRequest) As LinkTaxToMenuItemResponse

    ''' <summary>
    ''' EditRevenueClass and EditTax here pair with AddRevenueClass and AddTax further down.
    ''' Placement in the interface is irrelevant to the service; the Action strings tie each call to
    ''' its handler.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditRevenueClass", ReplyAction:="http://tempuri.org/IVirtualClient/EditRevenueClassResponse")> _
    Function EditRevenueClass(ByVal request As EditRevenueClassRequest) As EditRevenueClassResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditTax", ReplyAction:="http://tempuri.org/IVirtualClient/EditTaxResponse")> _
    Function EditTax(ByVal request As EditTaxRequest) As EditTaxResponse

    ''' <summary>
    ''' Unlike the UnlinkAll…FromPrinter operations, this name has no "All". It pairs with
    ''' LinkItemToPrinter and getPrintersForItem, whose lowercase g is also part of its Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkPrintersFromItem", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkPrintersFromItemResponse")> _
    Function UnlinkPrintersFromItem(ByVal request As UnlinkPrintersFromItemRequest) As UnlinkPrintersFromItemResponse

    ''' <summary>
    ''' getScreenCatSets here and GetAllScreenCatSets near the end are separate Actions with
    ''' separate response types, and differ in casing as well as wording.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getScreenCatSets", ReplyAction:="http://tempuri.org/IVirtualClient/getScreenCatSetsResponse")> _
    Function getScreenCatSets(ByVal request As getScreenCatSetsRequest) As getScreenCatSetsResponse

    ''' <summary>
    ''' GetAllJobs and GetAllJobsInCatSet return different response types, and the second uses the
    ''' abbreviation CatSet in its Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllJobs", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllJobsResponse")> _
    Function GetAllJobs(ByVal request As GetAllJobsRequest) As GetAllJobsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllJobsInCatSet", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllJobsInCatSetResponse")> _
    Function GetAllJobsInCatSet(ByVal request As GetAllJobsInCatSetRequest) As GetAllJobsInCatSetResponse

    ''' <summary>
    ''' The category-set names switch between ScreenCatSet and CategorySet, and those words are
    ''' fixed in each Action. EnsureUniqueOrdinalForCategorySet is its own request-reply call, so
    ''' any ordinal clean-up after adding categories is a separate exchange that the contract does
    ''' not make atomic with the adds.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddScreenCatSet", ReplyAction:="http://tempuri.org/IVirtualClient/AddScreenCatSetResponse")> _
    Function AddScreenCatSet(ByVal request As AddScreenCatSetRequest) As AddScreenCatSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditScreenCatSet", ReplyAction:="http://tempuri.org/IVirtualClient/EditScreenCatSetResponse")> _
    Function EditScreenCatSet(ByVal request As EditScreenCatSetRequest) As EditScreenCatSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ClearScreenCatSet", ReplyAction:="http://tempuri.org/IVirtualClient/ClearScreenCatSetResponse")> _
    Function ClearScreenCatSet(ByVal request As ClearScreenCatSetRequest) As ClearScreenCatSetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddCategoryToCategorySet", ReplyAction:="http://tempuri.org/IVirtualClient/AddCategoryToCategorySetResponse")> _
    Function AddCategoryToCategorySet(ByVal request As AddCategoryToCategorySetRequest) As AddCategoryToCategorySetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EnsureUniqueOrdinalForCategorySet", ReplyAction:="http://tempuri.org/IVirtualClient/EnsureUniqueOrdinalForCategorySetResponse")> _
    Function EnsureUniqueOrdinalForCategorySet(ByVal request As EnsureUniqueOrdinalForCategorySetRequest) As EnsureUniqueOrdinalForCategorySetResponse

    ''' <summary>
    ''' UnmapJobsForCategorySet uses lowercase "map" and the word "For", unlike
    ''' UnMapJobsFromAreaSet. Keep each as declared.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnmapJobsForCategorySet", ReplyAction:="http://tempuri.org/IVirtualClient/UnmapJobsForCategorySetResponse")> _
    Function UnmapJobsForCategorySet(ByVal request As UnmapJobsForCategorySetRequest) As UnmapJobsForCategorySetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddJobToCategorySet", ReplyAction:="http://tempuri.org/IVirtualClient/AddJobToCategorySetResponse")> _
    Function AddJobToCategorySet(ByVal request As AddJobToCategorySetRequest) As AddJobToCategorySetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetCourseGroupsForCourse", ReplyAction:="http://tempuri.org/IVirtualClient/GetCourseGroupsForCourseResponse")> _
    Function GetCourseGroupsForCourse(ByVal request As GetCourseGroupsForCourseRequest) As GetCourseGroupsForCourseResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetRevClassesForTax", ReplyAction:="http://tempuri.org/IVirtualClient/GetRevClassesForTaxResponse")> _
    Function GetRevClassesForTax(ByVal request As GetRevClassesForTaxRequest) As GetRevClassesForTaxResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddRevenueClass", ReplyAction:="http://tempuri.org/IVirtualClient/AddRevenueClassResponse")> _
    Function AddRevenueClass(ByVal request As AddRevenueClassRequest) As AddRevenueClassResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddTax", ReplyAction:="http://tempuri.org/IVirtualClient/AddTaxResponse")> _
    Function AddTax(ByVal request As AddTaxRequest) As AddTaxResponse

    ''' <summary>
    ''' GetCategoriesForCatSet reads back what AddCategoryToCategorySet writes, through its own
    ''' response type.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetCategoriesForCatSet", ReplyAction:="http://tempuri.org/IVirtualClient/GetCategoriesForCatSetResponse")> _
    Function GetCategoriesForCatSet(ByVal request As GetCategoriesForCatSetRequest) As GetCategoriesForCatSetResponse

    ''' <summary>
    ''' UnlinkScreenCatFromItem and RemoveAllScreenCatFromItem both clear screen-category links from
    ''' an item; one is named for a single link and the other for all. They are separate Actions,
    ''' and the verb Remove in the second is part of its Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkScreenCatFromItem", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkScreenCatFromItemResponse")> _
    Function UnlinkScreenCatFromItem(ByVal request As UnlinkScreenCatFromItemRequest) As UnlinkScreenCatFromItemResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/RemoveAllScreenCatFromItem", ReplyAction:="http://tempuri.org/IVirtualClient/RemoveAllScreenCatFromItemResponse")> _
    Function RemoveAllScreenCatFromItem(ByVal request As RemoveAllScreenCatFromItemRequest) As RemoveAllScreenCatFromItemResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkScreenCatToItem", ReplyAction:="http://tempuri.org/IVirtualClient/LinkScreenCatToItemResponse")> _
    Function LinkScreenCatToItem(ByVal request As LinkScreenCatToItemRequest) As LinkScreenCatToItemResponse

    ''' <summary>
    ''' AddDefaultSectionToJob and RemoveDefaultSectionFromJob use Add and Remove instead of the
    ''' Link and Unlink used by most link operations. Those verbs are fixed in their Actions.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddDefaultSectionToJob", ReplyAction:="http://tempuri.org/IVirtualClient/AddDefaultSectionToJobResponse")> _
    Function AddDefaultSectionToJob(ByVal request As AddDefaultSectionToJobRequest) As AddDefaultSectionToJobResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/RemoveDefaultSectionFromJob", ReplyAction:="http://tempuri.org/IVirtualClient/RemoveDefaultSectionFromJobResponse")> _
    Function RemoveDefaultSectionFromJob(ByVal request As RemoveDefaultSectionFromJobRequest) As RemoveDefaultSectionFromJobResponse

    ''' <summary>
    ''' UnlinkChoiceSetFromItem and LinkChoiceSetToItem pair with getChoiceSetsForItem further down.
    ''' Each is an independent call.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkChoiceSetFromItem", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkChoiceSetFromItemResponse")> _
    Function UnlinkChoiceSetFromItem(ByVal request As UnlinkChoiceSetFromItemRequest) As UnlinkChoiceSetFromItemResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkChoiceSetToItem", ReplyAction:="http://tempuri.org/IVirtualClient/LinkChoiceSetToItemResponse")> _
    Function LinkChoiceSetToItem(ByVal request As LinkChoiceSetToItemRequest) As LinkChoiceSetToItemResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkItemToPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/LinkItemToPrinterResponse")> _
    Function LinkItemToPrinter(ByVal request As LinkItemToPrinterRequest) As LinkItemToPrinterResponse

    ''' <summary>
    ''' reorderChoiceCats, reorderItemGroups and reorderScreenCategory further on start lowercase,
    ''' unlike ReorderJob earlier. Casing is part of each Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/reorderChoiceCats", ReplyAction:="http://tempuri.org/IVirtualClient/reorderChoiceCatsResponse")> _
    Function reorderChoiceCats(ByVal request As reorderChoiceCatsRequest) As reorderChoiceCatsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/reorderItemGroups", ReplyAction:="http://tempuri.org/IVirtualClient/reorderItemGroupsResponse")> _
    Function reorderItemGroups(ByVal request As reorderItemGroupsRequest) As reorderItemGroupsResponse

    ''' <summary>
    ''' Items are attached to a screen category with AddItemToScreenCategory and detached with
    ''' UnlinkItemsFromCat. The verbs and the Cat/ScreenCategory wording differ, but each is fixed
    ''' in its Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkItemsFromCat", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkItemsFromCatResponse")> _
    Function UnlinkItemsFromCat(ByVal request As UnlinkItemsFromCatRequest) As UnlinkItemsFromCatResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddItemToScreenCategory", ReplyAction:="http://tempuri.org/IVirtualClient/AddItemToScreenCategoryResponse")> _
    Function AddItemToScreenCategory(ByVal request As AddItemToScreenCategoryRequest) As AddItemToScreenCategoryResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditScreenCategory", ReplyAction:="http://tempuri.org/IVirtualClient/EditScreenCategoryResponse")> _
    Function EditScreenCategory(ByVal request As EditScreenCategoryRequest) As EditScreenCategoryResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/reorderScreenCategory", ReplyAction:="http://tempuri.org/IVirtualClient/reorderScreenCategoryResponse")> _
    Function reorderScreenCategory(ByVal request As reorderScreenCategoryRequest) As reorderScreenCategoryResponse

    ''' <summary>
    ''' LinkCategoryToRCandItemGp and LinkCategoryToRCandItemGpandMenuItem differ only by the
    ''' trailing "andMenuItem". They are separate Actions with separate request types, so each
    ''' reaches only its own handler.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkCategoryToRCandItemGp", ReplyAction:="http://tempuri.org/IVirtualClient/LinkCategoryToRCandItemGpResponse")> _
    Function LinkCategoryToRCandItemGp(ByVal request As LinkCategoryToRCandItemGpRequest) As LinkCategoryToRCandItemGpResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkCategoryToRCandItemGpandMenuItem", ReplyAction:="http://tempuri.org/IVirtualClient/LinkCategoryToRCandItemGpandMenuItemResponse")> _
    Function LinkCategoryToRCandItemGpandMenuItem(ByVal request As LinkCategoryToRCandItemGpandMenuItemRequest) As LinkCategoryToRCandItemGpandMenuItemResponse

    ''' <summary>
    ''' Choice-category operations keep UnlinkAllChoicesFromCategory and ClearChoiceCategory as
    ''' separate Actions, beside AddChoiceToChoiceCategory, the item link and unlink operations, and
    ''' EditChoiceCategory.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllChoicesFromCategory", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllChoicesFromCategoryResponse")> _
    Function UnlinkAllChoicesFromCategory(ByVal request As UnlinkAllChoicesFromCategoryRequest) As UnlinkAllChoicesFromCategoryResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddChoiceToChoiceCategory", ReplyAction:="http://tempuri.org/IVirtualClient/AddChoiceToChoiceCategoryResponse")> _
    Function AddChoiceToChoiceCategory(ByVal request As AddChoiceToChoiceCategoryRequest) As AddChoiceToChoiceCategoryResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UnlinkAllItemsFromChoiceCategory", ReplyAction:="http://tempuri.org/IVirtualClient/UnlinkAllItemsFromChoiceCategoryResponse")> _
    Function UnlinkAllItemsFromChoiceCategory(ByVal request As UnlinkAllItemsFromChoiceCategoryRequest) As UnlinkAllItemsFromChoiceCategoryResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LinkItemToChoiceCategory", ReplyAction:="http://tempuri.org/IVirtualClient/LinkItemToChoiceCategoryResponse")> _
    Function LinkItemToChoiceCategory(ByVal request As LinkItemToChoiceCategoryRequest) As LinkItemToChoiceCategoryResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ClearChoiceCategory", ReplyAction:="http://tempuri.org/IVirtualClient/ClearChoiceCategoryResponse")> _
    Function ClearChoiceCategory(ByVal request As ClearChoiceCategoryRequest) As ClearChoiceCategoryResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditChoiceCategory", ReplyAction:="http://tempuri.org/IVirtualClient/EditChoiceCategoryResponse")> _
    Function EditChoiceCategory(ByVal request As EditChoiceCategoryRequest) As EditChoiceCategoryResponse

    ''' <summary>
    ''' SetChoiceCategoryDefault and GetChoiceCategoryDefault are a write and a read through
    ''' separate exchanges. The contract holds nothing between them, so a read after a write is
    ''' simply a second request.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/SetChoiceCategoryDefault", ReplyAction:="http://tempuri.org/IVirtualClient/SetChoiceCategoryDefaultResponse")> _
    Function SetChoiceCategoryDefault(ByVal request As SetChoiceCategoryDefaultRequest) As SetChoiceCategoryDefaultResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetChoiceCategoryDefault", ReplyAction:="http://tempuri.org/IVirtualClient/GetChoiceCategoryDefaultResponse")> _
    Function GetChoiceCategoryDefault(ByVal request As GetChoiceCategoryDefaultRequest) As GetChoiceCategoryDefaultResponse

    ''' <summary>
    ''' EditMenuItem is followed by per-item reads for categories, choice sets, printers and hidden
    ''' taxes. Each read has its own Action and response type; assembling a full view of one item
    ''' takes several calls.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EditMenuItem", ReplyAction:="http://tempuri.org/IVirtualClient/EditMenuItemResponse")> _
    Function EditMenuItem(ByVal request As EditMenuItemRequest) As EditMenuItemResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getCategoriesForItem", ReplyAction:="http://tempuri.org/IVirtualClient/getCategoriesForItemResponse")> _
    Function getCategoriesForItem(ByVal request As getCategoriesForItemRequest) As getCategoriesForItemResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getChoiceSetsForItem", ReplyAction:="http://tempuri.org/IVirtualClient/getChoiceSetsForItemResponse")> _
    Function getChoiceSetsForItem(ByVal request As getChoiceSetsForItemRequest) As getChoiceSetsForItemResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getPrintersForItem", ReplyAction:="http://tempuri.org/IVirtualClient/getPrintersForItemResponse")> _
    Function getPrintersForItem(ByVal request As getPrintersForItemRequest) As getPrintersForItemResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getHiddenTaxesForItem", ReplyAction:="http://tempuri.org/IVirtualClient/getHiddenTaxesForItemResponse")> _
    Function getHiddenTaxesForItem(ByVal request As getHiddenTaxesForItemRequest) As getHiddenTaxesForItemResponse

    ''' <summary>
    ''' GetSingleMenuItem here, GetMenuItem and GetMenuItemsForCategory further down are three
    ''' distinct Actions with distinct response types.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetSingleMenuItem", ReplyAction:="http://tempuri.org/IVirtualClient/GetSingleMenuItemResponse")> _
    Function GetSingleMenuItem(ByVal request As GetSingleMenuItemRequest) As GetSingleMenuItemResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllItemGroups", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllItemGroupsResponse")> _
    Function GetAllItemGroups(ByVal request As GetAllItemGroupsRequest) As GetAllItemGroupsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllRevenueClasses", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllRevenueClassesResponse")> _
    Function GetAllRevenueClasses(ByVal request As GetAllRevenueClassesRequest) As GetAllRevenueClassesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllCategories", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllCategoriesResponse")> _
    Function GetAllCategories(ByVal request As GetAllCategoriesRequest) As GetAllCategoriesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllTaxes", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllTaxesResponse")> _
    Function GetAllTaxes(ByVal request As GetAllTaxesRequest) As GetAllTaxesResponse

    ''' <summary>
    ''' Choice sets, categories and choices each come with both an "all" read and an "active" read
    ''' as separate Actions. Which of the two a caller uses decides the Action sent and the response
    ''' type received.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllActiveChoiceSets", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllActiveChoiceSetsResponse")> _
    Function GetAllActiveChoiceSets(ByVal request As GetAllActiveChoiceSetsRequest) As GetAllActiveChoiceSetsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllChoiceSets", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllChoiceSetsResponse")> _
    Function GetAllChoiceSets(ByVal request As GetAllChoiceSetsRequest) As GetAllChoiceSetsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllPrinters", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllPrintersResponse")> _
    Function GetAllPrinters(ByVal request As GetAllPrintersRequest) As GetAllPrintersResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllChoices", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllChoicesResponse")> _
    Function GetAllChoices(ByVal request As GetAllChoicesRequest) As GetAllChoicesResponse

    ''' <summary>
    ''' GetItemsForCategory is a different Action from GetMenuItemsForCategory later on, and from
    ''' GetItemsForChoiceCategory; the response types differ as well.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetItemsForCategory", ReplyAction:="http://tempuri.org/IVirtualClient/GetItemsForCategoryResponse")> _
    Function GetItemsForCategory(ByVal request As GetItemsForCategoryRequest) As GetItemsForCategoryResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddScreenCategory", ReplyAction:="http://tempuri.org/IVirtualClient/AddScreenCategoryResponse")> _
    Function AddScreenCategory(ByVal request As AddScreenCategoryRequest) As AddScreenCategoryResponse

    ''' <summary>
    ''' The "RS" ending is part of this Action and both wrapper type names, and is kept as written.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetChoicesForCatRS", ReplyAction:="http://tempuri.org/IVirtualClient/GetChoicesForCatRSResponse")> _
    Function GetChoicesForCatRS(ByVal request As GetChoicesForCatRSRequest) As GetChoicesForCatRSResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetItemsForChoiceCategory", ReplyAction:="http://tempuri.org/IVirtualClient/GetItemsForChoiceCategoryResponse")> _
    Function GetItemsForChoiceCategory(ByVal request As GetItemsForChoiceCategoryRequest) As GetItemsForChoiceCategoryResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddChoiceCategory", ReplyAction:="http://tempuri.org/IVirtualClient/AddChoiceCategoryResponse")> _
    Function AddChoiceCategory(ByVal request As AddChoiceCategoryRequest) As AddChoiceCategoryResponse

    ''' <summary>
    ''' getSubChoiceSetsForChoice and getChoiceSetsForChoice differ only by "Sub" and are separate
    ''' Actions with separate response types.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getSubChoiceSetsForChoice", ReplyAction:="http://tempuri.org/IVirtualClient/getSubChoiceSetsForChoiceResponse")> _
    Function getSubChoiceSetsForChoice(ByVal request As getSubChoiceSetsForChoiceRequest) As getSubChoiceSetsForChoiceResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getChoiceSetsForChoice", ReplyAction:="http://tempuri.org/IVirtualClient/getChoiceSetsForChoiceResponse")> _
    Function getChoiceSetsForChoice(ByVal request As getChoiceSetsForChoiceRequest) As getChoiceSetsForChoiceResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetPrintersForChoice", ReplyAction:="http://tempuri.org/IVirtualClient/GetPrintersForChoiceResponse")> _
    Function GetPrintersForChoice(ByVal request As GetPrintersForChoiceRequest) As GetPrintersForChoiceResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddItemGroup", ReplyAction:="http://tempuri.org/IVirtualClient/AddItemGroupResponse")> _
    Function AddItemGroup(ByVal request As AddItemGroupRequest) As AddItemGroupResponse

    ''' <summary>
    ''' GetAllMenuItems, GetAllMenuforScreenCate, GetMenu and DOLOGetMenu are separate menu reads.
    ''' The shortened "ScreenCate" and the lowercase "for" are part of GetAllMenuforScreenCate's
    ''' Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllMenuItems", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllMenuItemsResponse")> _
    Function GetAllMenuItems(ByVal request As GetAllMenuItemsRequest) As GetAllMenuItemsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllActiveCategories", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllActiveCategoriesResponse")> _
    Function GetAllActiveCategories(ByVal request As GetAllActiveCategoriesRequest) As GetAllActiveCategoriesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddChoice", ReplyAction:="http://tempuri.org/IVirtualClient/AddChoiceResponse")> _
    Function AddChoice(ByVal request As AddChoiceRequest) As AddChoiceResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetTaxesForRevClass", ReplyAction:="http://tempuri.org/IVirtualClient/GetTaxesForRevClassResponse")> _
    Function GetTaxesForRevClass(ByVal request As GetTaxesForRevClassRequest) As GetTaxesForRevClassResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetItemsForTax", ReplyAction:="http://tempuri.org/IVirtualClient/GetItemsForTaxResponse")> _
    Function GetItemsForTax(ByVal request As GetItemsForTaxRequest) As GetItemsForTaxResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetUsersForJob", ReplyAction:="http://tempuri.org/IVirtualClient/GetUsersForJobResponse")> _
    Function GetUsersForJob(ByVal request As GetUsersForJobRequest) As GetUsersForJobResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetTenderTypes", ReplyAction:="http://tempuri.org/IVirtualClient/GetTenderTypesResponse")> _
    Function GetTenderTypes(ByVal request As GetTenderTypesRequest) As GetTenderTypesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetUsers", ReplyAction:="http://tempuri.org/IVirtualClient/GetUsersResponse")> _
    Function GetUsers(ByVal request As GetUsersRequest) As GetUsersResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllCustomers", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllCustomersResponse")> _
    Function GetAllCustomers(ByVal request As GetAllCustomersRequest) As GetAllCustomersResponse

    ''' <summary>
    ''' GetTables, getTablesByArea and GetTableAreas are separate Actions, and getTablesByArea
    ''' starts lowercase unlike its neighbours.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetTables", ReplyAction:="http://tempuri.org/IVirtualClient/GetTablesResponse")> _
    Function GetTables(ByVal request As GetTablesRequest) As GetTablesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTablesByArea", ReplyAction:="http://tempuri.org/IVirtualClient/getTablesByAreaResponse")> _
    Function getTablesByArea(ByVal request As getTablesByAreaRequest) As getTablesByAreaResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetTableAreas", ReplyAction:="http://tempuri.org/IVirtualClient/GetTableAreasResponse")> _
    Function GetTableAreas(ByVal request As GetTableAreasRequest) As GetTableAreasResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllMenuforScreenCate", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllMenuforScreenCateResponse")> _
    Function GetAllMenuforScreenCate(ByVal request As GetAllMenuforScreenCateRequest) As GetAllMenuforScreenCateResponse

    ''' <summary>
    ''' DOLOGetMenu is a separate Action from GetMenu with its own wrapper types. Its uppercase
    ''' prefix is used as it stands.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetMenu", ReplyAction:="http://tempuri.org/IVirtualClient/GetMenuResponse")> _
    Function GetMenu(ByVal request As GetMenuRequest) As GetMenuResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DOLOGetMenu", ReplyAction:="http://tempuri.org/IVirtualClient/DOLOGetMenuResponse")> _
    Function DOLOGetMenu(ByVal request As DOLOGetMenuRequest) As DOLOGetMenuResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetMenuItem", ReplyAction:="http://tempuri.org/IVirtualClient/GetMenuItemResponse")> _
    Function GetMenuItem(ByVal request As GetMenuItemRequest) As GetMenuItemResponse

    ''' <summary>
    ''' GetRestaurantInfo and GetRestaurantName earlier are separate operations with different
    ''' response types.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetRestaurantInfo", ReplyAction:="http://tempuri.org/IVirtualClient/GetRestaurantInfoResponse")> _
    Function GetRestaurantInfo(ByVal request As GetRestaurantInfoRequest) As GetRestaurantInfoResponse

    ''' <summary>
    ''' Like every operation here, this returns its result only inside its response wrapper. The
    ''' contract sets no ProtectionLevel on any operation, so message protection for this reply is
    ''' whatever the configured binding applies.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetDatabaseConnectionInfo", ReplyAction:="http://tempuri.org/IVirtualClient/GetDatabaseConnectionInfoResponse")> _
    Function GetDatabaseConnectionInfo(ByVal request As GetDatabaseConnectionInfoRequest) As GetDatabaseConnectionInfoResponse

    ''' <summary>
    ''' Customer writes use Update (UpdateCustomer, UpdateCustomerAddress) where most other entities
    ''' use Edit, and addresses are deactivated instead of deleted through
    ''' DeactivateCustomerAddress. These verbs are fixed in their Actions.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddCustomerAddress", ReplyAction:="http://tempuri.org/IVirtualClient/AddCustomerAddressResponse")> _
    Function AddCustomerAddress(ByVal request As AddCustomerAddressRequest) As AddCustomerAddressResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UpdateCustomer", ReplyAction:="http://tempuri.org/IVirtualClient/UpdateCustomerResponse")> _
    Function UpdateCustomer(ByVal request As UpdateCustomerRequest) As UpdateCustomerResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetCustomer", ReplyAction:="http://tempuri.org/IVirtualClient/GetCustomerResponse")> _
    Function GetCustomer(ByVal request As GetCustomerRequest) As GetCustomerResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/RemoveCustomerFromTicket", ReplyAction:="http://tempuri.org/IVirtualClient/RemoveCustomerFromTicketResponse")> _
    Function RemoveCustomerFromTicket(ByVal request As RemoveCustomerFromTicketRequest) As RemoveCustomerFromTicketResponse

    ''' <summary>
    ''' Membership operations (providers, customer memberships, memberships for a canonical id,
    ''' enrollment) are independent request-reply calls. Enrolling and then reading back memberships
    ''' is two exchanges.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllMembershipProviders", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllMembershipProvidersResponse")> _
    Function GetAllMembershipProviders(ByVal request As GetAllMembershipProvidersRequest) As GetAllMembershipProvidersResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetCustomerMemberships", ReplyAction:="http://tempuri.org/IVirtualClient/GetCustomerMembershipsResponse")> _
    Function GetCustomerMemberships(ByVal request As GetCustomerMembershipsRequest) As GetCustomerMembershipsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetMembershipsForCanonicalId", ReplyAction:="http://tempuri.org/IVirtualClient/GetMembershipsForCanonicalIdResponse")> _
    Function GetMembershipsForCanonicalId(ByVal request As GetMembershipsForCanonicalIdRequest) As GetMembershipsForCanonicalIdResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/EnrollMembership", ReplyAction:="http://tempuri.org/IVirtualClient/EnrollMembershipResponse")> _
    Function EnrollMembership(ByVal request As EnrollMembershipRequest) As EnrollMembershipResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetCustomerFavorites", ReplyAction:="http://tempuri.org/IVirtualClient/GetCustomerFavoritesResponse")> _
    Function GetCustomerFavorites(ByVal request As GetCustomerFavoritesRequest) As GetCustomerFavoritesResponse

    ''' <summary>
    ''' AddCustomer, FindCustomersByAny, GetCustomersByEmail, GetNewCustomers and
    ''' GetCurrentCustomers are separate customer reads and writes, each with its own response type.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddCustomer", ReplyAction:="http://tempuri.org/IVirtualClient/AddCustomerResponse")> _
    Function AddCustomer(ByVal request As AddCustomerRequest) As AddCustomerResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/FindCustomersByAny", ReplyAction:="http://tempuri.org/IVirtualClient/FindCustomersByAnyResponse")> _
    Function FindCustomersByAny(ByVal request As FindCustomersByAnyRequest) As FindCustomersByAnyResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetJobIDForUser", ReplyAction:="http://tempuri.org/IVirtualClient/GetJobIDForUserResponse")> _
    Function GetJobIDForUser(ByVal request As GetJobIDForUserRequest) As GetJobIDForUserResponse

    ''' <summary>
    ''' GetTime and CompareTime are separate operations. Any comparison is carried by the request
    ''' and answered in CompareTimeResponse rather than computed from a GetTime result on the
    ''' client.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetTime", ReplyAction:="http://tempuri.org/IVirtualClient/GetTimeResponse")> _
    Function GetTime(ByVal request As GetTimeRequest) As GetTimeResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/CompareTime", ReplyAction:="http://tempuri.org/IVirtualClient/CompareTimeResponse")> _
    Function CompareTime(ByVal request As CompareTimeRequest) As CompareTimeResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddMenuItem", ReplyAction:="http://tempuri.org/IVirtualClient/AddMenuItemResponse")> _
    Function AddMenuItem(ByVal request As AddMenuItemRequest) As AddMenuItemResponse

    ''' <summary>
    ''' canReopenTicket and ReopenClosedTicket are separate calls. The contract holds no state
    ''' between them, so the first answer is not bound to the second request.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTransForTicket", ReplyAction:="http://tempuri.org/IVirtualClient/getTransForTicketResponse")> _
    Function getTransForTicket(ByVal request As getTransForTicketRequest) As getTransForTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/canReopenTicket", ReplyAction:="http://tempuri.org/IVirtualClient/canReopenTicketResponse")> _
    Function canReopenTicket(ByVal request As canReopenTicketRequest) As canReopenTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ReopenClosedTicket", ReplyAction:="http://tempuri.org/IVirtualClient/ReopenClosedTicketResponse")> _
    Function ReopenClosedTicket(ByVal request As ReopenClosedTicketRequest) As ReopenClosedTicketResponse

    ''' <summary>
    ''' Guest checks and transaction receipts each have a Get form and a Make…ForPrinter form, and
    ''' the slip printer has its own MakePrintJobForSlipPrinter. All are distinct Actions with
    ''' distinct response types.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/MakeGuestCheckForPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/MakeGuestCheckForPrinterResponse")> _
    Function MakeGuestCheckForPrinter(ByVal request As MakeGuestCheckForPrinterRequest) As MakeGuestCheckForPrinterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/MakePrintJobForSlipPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/MakePrintJobForSlipPrinterResponse")> _
    Function MakePrintJobForSlipPrinter(ByVal request As MakePrintJobForSlipPrinterRequest) As MakePrintJobForSlipPrinterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetGuestCheck", ReplyAction:="http://tempuri.org/IVirtualClient/GetGuestCheckResponse")> _
    Function GetGuestCheck(ByVal request As GetGuestCheckRequest) As GetGuestCheckResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetTransactionReceipt", ReplyAction:="http://tempuri.org/IVirtualClient/GetTransactionReceiptResponse")> _
    Function GetTransactionReceipt(ByVal request As GetTransactionReceiptRequest) As GetTransactionReceiptResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/MakeTransactionReceiptForPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/MakeTransactionReceiptForPrinterResponse")> _
    Function MakeTransactionReceiptForPrinter(ByVal request As MakeTransactionReceiptForPrinterRequest) As MakeTransactionReceiptForPrinterResponse

    ''' <summary>
    ''' CancelTransaction is a request-reply call that waits for CancelTransactionResponse before
    ''' returning.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/CancelTransaction", ReplyAction:="http://tempuri.org/IVirtualClient/CancelTransactionResponse")> _
    Function CancelTransaction(ByVal request As CancelTransactionRequest) As CancelTransactionResponse

    ''' <summary>
    ''' ReleaseHeldItems and ReleaseHeldItem differ only by the plural "s". They are separate
    ''' Actions with separate request types.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ReleaseHeldItems", ReplyAction:="http://tempuri.org/IVirtualClient/ReleaseHeldItemsResponse")> _
    Function ReleaseHeldItems(ByVal request As ReleaseHeldItemsRequest) As ReleaseHeldItemsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ReleaseHeldItem", ReplyAction:="http://tempuri.org/IVirtualClient/ReleaseHeldItemResponse")> _
    Function ReleaseHeldItem(ByVal request As ReleaseHeldItemRequest) As ReleaseHeldItemResponse

    ''' <summary>
    ''' addTransactionToTicket starts lowercase, as do the discount-to-ticket and discount-to-item
    ''' operations that follow, while the tax and gratuity operations start with capitals. Casing is
    ''' part of every Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addTransactionToTicket", ReplyAction:="http://tempuri.org/IVirtualClient/addTransactionToTicketResponse")> _
    Function addTransactionToTicket(ByVal request As addTransactionToTicketRequest) As addTransactionToTicketResponse

    ''' <summary>
    ''' Taxes and gratuities on a ticket are added and removed by separate Actions. Adding and
    ''' removing in sequence is two independent exchanges.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/RemoveTaxFromTicket", ReplyAction:="http://tempuri.org/IVirtualClient/RemoveTaxFromTicketResponse")> _
    Function RemoveTaxFromTicket(ByVal request As RemoveTaxFromTicketRequest) As RemoveTaxFromTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddTaxToTicket", ReplyAction:="http://tempuri.org/IVirtualClient/AddTaxToTicketResponse")> _
    Function AddTaxToTicket(ByVal request As AddTaxToTicketRequest) As AddTaxToTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddGratuity", ReplyAction:="http://tempuri.org/IVirtualClient/AddGratuityResponse")> _
    Function AddGratuity(ByVal request As AddGratuityRequest) As AddGratuityResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/RemoveGratuity", ReplyAction:="http://tempuri.org/IVirtualClient/RemoveGratuityResponse")> _
    Function RemoveGratuity(ByVal request As RemoveGratuityRequest) As RemoveGratuityResponse

    ''' <summary>
    ''' Discounts are applied and removed at ticket level and at item level through four separate
    ''' Actions. The level is chosen by the operation called.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addDiscountToTicket", ReplyAction:="http://tempuri.org/IVirtualClient/addDiscountToTicketResponse")> _
    Function addDiscountToTicket(ByVal request As addDiscountToTicketRequest) As addDiscountToTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addDiscountToItem", ReplyAction:="http://tempuri.org/IVirtualClient/addDiscountToItemResponse")> _
    Function addDiscountToItem(ByVal request As addDiscountToItemRequest) As addDiscountToItemResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/removeDiscountFromTicket", ReplyAction:="http://tempuri.org/IVirtualClient/removeDiscountFromTicketResponse")> _
    Function removeDiscountFromTicket(ByVal request As removeDiscountFromTicketRequest) As removeDiscountFromTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/removeDiscountFromItem", ReplyAction:="http://tempuri.org/IVirtualClient/removeDiscountFromItemResponse")> _
    Function removeDiscountFromItem(ByVal request As removeDiscountFromItemRequest) As removeDiscountFromItemResponse

    ''' <summary>
    ''' MoveItemToCover is its own request-reply exchange with its own wrapper types.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/MoveItemToCover", ReplyAction:="http://tempuri.org/IVirtualClient/MoveItemToCoverResponse")> _
    Function MoveItemToCover(ByVal request As MoveItemToCoverRequest) As MoveItemToCoverResponse

    ''' <summary>
    ''' addItemToTicket and addMultipleToTicket are separate Actions with different request types,
    ''' so a single add and a multiple add reach different handlers.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addItemToTicket", ReplyAction:="http://tempuri.org/IVirtualClient/addItemToTicketResponse")> _
    Function addItemToTicket(ByVal request As addItemToTicketRequest) As addItemToTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addMultipleToTicket", ReplyAction:="http://tempuri.org/IVirtualClient/addMultipleToTicketResponse")> _
    Function addMultipleToTicket(ByVal request As addMultipleToTicketRequest) As addMultipleToTicketResponse

    ''' <summary>
    ''' getTicket, RenameTicket, GetUserTicketListForDay, GetUserJobName and GetUserName are
    ''' independent reads and writes; casing differs between them and is fixed in each Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTicket", ReplyAction:="http://tempuri.org/IVirtualClient/getTicketResponse")> _
    Function getTicket(ByVal request As getTicketRequest) As getTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/RenameTicket", ReplyAction:="http://tempuri.org/IVirtualClient/RenameTicketResponse")> _
    Function RenameTicket(ByVal request As RenameTicketRequest) As RenameTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetUserTicketListForDay", ReplyAction:="http://tempuri.org/IVirtualClient/GetUserTicketListForDayResponse")> _
    Function GetUserTicketListForDay(ByVal request As GetUserTicketListForDayRequest) As GetUserTicketListForDayResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetUserJobName", ReplyAction:="http://tempuri.org/IVirtualClient/GetUserJobNameResponse")> _
    Function GetUserJobName(ByVal request As GetUserJobNameRequest) As GetUserJobNameResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetUserName", ReplyAction:="http://tempuri.org/IVirtualClient/GetUserNameResponse")> _
    Function GetUserName(ByVal request As GetUserNameRequest) As GetUserNameResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetSchema", ReplyAction:="http://tempuri.org/IVirtualClient/GetSchemaResponse")> _
    Function GetSchema(ByVal request As GetSchemaRequest) As GetSchemaResponse

    ''' <summary>
    ''' GetFinancialOverview sits apart from the other GetFinancial operations near the top. It is a
    ''' separate Action with its own response type.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetFinancialOverview", ReplyAction:="http://tempuri.org/IVirtualClient/GetFinancialOverviewResponse")> _
    Function GetFinancialOverview(ByVal request As GetFinancialOverviewRequest) As GetFinancialOverviewResponse

    ''' <summary>
    ''' GetCashReconciliation and GetReceipts are independent reads, each with its own response
    ''' type.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetCashReconciliation", ReplyAction:="http://tempuri.org/IVirtualClient/GetCashReconciliationResponse")> _
    Function GetCashReconciliation(ByVal request As GetCashReconciliationRequest) As GetCashReconciliationResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetReceipts", ReplyAction:="http://tempuri.org/IVirtualClient/GetReceiptsResponse")> _
    Function GetReceipts(ByVal request As GetReceiptsRequest) As GetReceiptsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetActiveChoices", ReplyAction:="http://tempuri.org/IVirtualClient/GetActiveChoicesResponse")> _
    Function GetActiveChoices(ByVal request As GetActiveChoicesRequest) As GetActiveChoicesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetRecentMenuItemsForCustomer", ReplyAction:="http://tempuri.org/IVirtualClient/GetRecentMenuItemsForCustomerResponse")> _
    Function GetRecentMenuItemsForCustomer(ByVal request As GetRecentMenuItemsForCustomerRequest) As GetRecentMenuItemsForCustomerResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/UpdateCustomerAddress", ReplyAction:="http://tempuri.org/IVirtualClient/UpdateCustomerAddressResponse")> _
    Function UpdateCustomerAddress(ByVal request As UpdateCustomerAddressRequest) As UpdateCustomerAddressResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DeactivateCustomerAddress", ReplyAction:="http://tempuri.org/IVirtualClient/DeactivateCustomerAddressResponse")> _
    Function DeactivateCustomerAddress(ByVal request As DeactivateCustomerAddressRequest) As DeactivateCustomerAddressResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetActiveChoiceCategories", ReplyAction:="http://tempuri.org/IVirtualClient/GetActiveChoiceCategoriesResponse")> _
    Function GetActiveChoiceCategories(ByVal request As GetActiveChoiceCategoriesRequest) As GetActiveChoiceCategoriesResponse

    ''' <summary>
    ''' getTicketsSince and getTicketsSinceWithVoided are separate Actions, so including voided
    ''' tickets is chosen by calling the second operation.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTicketsSince", ReplyAction:="http://tempuri.org/IVirtualClient/getTicketsSinceResponse")> _
    Function getTicketsSince(ByVal request As getTicketsSinceRequest) As getTicketsSinceResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTicketsSinceWithVoided", ReplyAction:="http://tempuri.org/IVirtualClient/getTicketsSinceWithVoidedResponse")> _
    Function getTicketsSinceWithVoided(ByVal request As getTicketsSinceWithVoidedRequest) As getTicketsSinceWithVoidedResponse

    ''' <summary>
    ''' The getOpenTickets family (plain, by user id, by name) is three separate Actions with their
    ''' own request types.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getOpenTickets", ReplyAction:="http://tempuri.org/IVirtualClient/getOpenTicketsResponse")> _
    Function getOpenTickets(ByVal request As getOpenTicketsRequest) As getOpenTicketsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getOpenTicketsByUserId", ReplyAction:="http://tempuri.org/IVirtualClient/getOpenTicketsByUserIdResponse")> _
    Function getOpenTicketsByUserId(ByVal request As getOpenTicketsByUserIdRequest) As getOpenTicketsByUserIdResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getOpenTicketsByName", ReplyAction:="http://tempuri.org/IVirtualClient/getOpenTicketsByNameResponse")> _
    Function getOpenTicketsByName(ByVal request As getOpenTicketsByNameRequest) As getOpenTicketsByNameResponse

    ''' <summary>
    ''' splitTicket starts lowercase; like the rest, it blocks until splitTicketResponse or a fault
    ''' arrives.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/splitTicket", ReplyAction:="http://tempuri.org/IVirtualClient/splitTicketResponse")> _
    Function splitTicket(ByVal request As splitTicketRequest) As splitTicketResponse

    ''' <summary>
    ''' Pending-ticket operations follow: cancel, commit in three forms, close, get and a trial
    ''' commit. The contract declares no SessionMode and no IsInitiating or IsTerminating settings,
    ''' so nothing here forces these calls into a sequence or onto one channel; any ordering is
    ''' enforced, if at all, by the service.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/CancelPendingTicket", ReplyAction:="http://tempuri.org/IVirtualClient/CancelPendingTicketResponse")> _
    Function CancelPendingTicket(ByVal request As CancelPendingTicketRequest) As CancelPendingTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/CommitPendingTicket", ReplyAction:="http://tempuri.org/IVirtualClient/CommitPendingTicketResponse")> _
    Function CommitPendingTicket(ByVal request As CommitPendingTicketRequest) As CommitPendingTicketResponse

    ''' <summary>
    ''' CommitPendingTicketWithCard, CommitPendingTicketWithNoTransaction and plain
    ''' CommitPendingTicket are distinct Actions with distinct request types. The kind of commit is
    ''' chosen by the operation called.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/CommitPendingTicketWithCard", ReplyAction:="http://tempuri.org/IVirtualClient/CommitPendingTicketWithCardResponse")> _
    Function CommitPendingTicketWithCard(ByVal request As CommitPendingTicketWithCardRequest) As CommitPendingTicketWithCardResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/CloseTicket", ReplyAction:="http://tempuri.org/IVirtualClient/CloseTicketResponse")> _
    Function CloseTicket(ByVal request As CloseTicketRequest) As CloseTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetPendingTicket", ReplyAction:="http://tempuri.org/IVirtualClient/GetPendingTicketResponse")> _
    Function GetPendingTicket(ByVal request As GetPendingTicketRequest) As GetPendingTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/CommitPendingTicketWithNoTransaction", ReplyAction:="http://tempuri.org/IVirtualClient/CommitPendingTicketWithNoTransactionResponse")> _
    Function CommitPendingTicketWithNoTransaction(ByVal request As CommitPendingTicketWithNoTransactionRequest) As CommitPendingTicketWithNoTransactionResponse

    ''' <summary>
    ''' TrialCommit is a separate Action from the commit operations. Its reply does not commit
    ''' anything by itself as far as this contract goes; a real commit is a further call.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/TrialCommit", ReplyAction:="http://tempuri.org/IVirtualClient/TrialCommitResponse")> _
    Function TrialCommit(ByVal request As TrialCommitRequest) As TrialCommitResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AssociateCustomerTickets", ReplyAction:="http://tempuri.org/IVirtualClient/AssociateCustomerTicketsResponse")> _
    Function AssociateCustomerTickets(ByVal request As AssociateCustomerTicketsRequest) As AssociateCustomerTicketsResponse

    ''' <summary>
    ''' VoidTicket here and GetVoidedTicketItems further down are separate exchanges.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/VoidTicket", ReplyAction:="http://tempuri.org/IVirtualClient/VoidTicketResponse")> _
    Function VoidTicket(ByVal request As VoidTicketRequest) As VoidTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetRecentTicketsForCustomer", ReplyAction:="http://tempuri.org/IVirtualClient/GetRecentTicketsForCustomerResponse")> _
    Function GetRecentTicketsForCustomer(ByVal request As GetRecentTicketsForCustomerRequest) As GetRecentTicketsForCustomerResponse

    ''' <summary>
    ''' GetTicketMenuItems, getTicketHeaders and getTicketContents are three reads with different
    ''' response types and different first-letter casing.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetTicketMenuItems", ReplyAction:="http://tempuri.org/IVirtualClient/GetTicketMenuItemsResponse")> _
    Function GetTicketMenuItems(ByVal request As GetTicketMenuItemsRequest) As GetTicketMenuItemsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTicketHeaders", ReplyAction:="http://tempuri.org/IVirtualClient/getTicketHeadersResponse")> _
    Function getTicketHeaders(ByVal request As getTicketHeadersRequest) As getTicketHeadersResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTicketContents", ReplyAction:="http://tempuri.org/IVirtualClient/getTicketContentsResponse")> _
    Function getTicketContents(ByVal request As getTicketContentsRequest) As getTicketContentsResponse

    ''' <summary>
    ''' doPostalLookup starts with a lowercase verb, which is part of its Action;
    ''' GetProviderSettings is a separate call.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/doPostalLookup", ReplyAction:="http://tempuri.org/IVirtualClient/doPostalLookupResponse")> _
    Function doPostalLookup(ByVal request As doPostalLookupRequest) As doPostalLookupResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetProviderSettings", ReplyAction:="http://tempuri.org/IVirtualClient/GetProviderSettingsResponse")> _
    Function GetProviderSettings(ByVal request As GetProviderSettingsRequest) As GetProviderSettingsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllScreenCatSets", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllScreenCatSetsResponse")> _
    Function GetAllScreenCatSets(ByVal request As GetAllScreenCatSetsRequest) As GetAllScreenCatSetsResponse

    ''' <summary>
    ''' GetPublicKey is an ordinary request-reply operation whose result arrives inside
    ''' GetPublicKeyResponse.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetPublicKey", ReplyAction:="http://tempuri.org/IVirtualClient/GetPublicKeyResponse")> _
    Function GetPublicKey(ByVal request As GetPublicKeyRequest) As GetPublicKeyResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetVoidedTicketItems", ReplyAction:="http://tempuri.org/IVirtualClient/GetVoidedTicketItemsResponse")> _
    Function GetVoidedTicketItems(ByVal request As GetVoidedTicketItemsRequest) As GetVoidedTicketItemsResponse

    ''' <summary>
    ''' The lowercase "bus" in DisableServicebus is part of its Action and wrapper type names.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/DisableServicebus", ReplyAction:="http://tempuri.org/IVirtualClient/DisableServicebusResponse")> _
    Function DisableServicebus(ByVal request As DisableServicebusRequest) As DisableServicebusResponse

    ''' <summary>
    ''' FinalizeTipCard and AddCardTransaction are separate card operations; neither is one-way, so
    ''' each waits for its reply.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/FinalizeTipCard", ReplyAction:="http://tempuri.org/IVirtualClient/FinalizeTipCardResponse")> _
    Function FinalizeTipCard(ByVal request As FinalizeTipCardRequest) As FinalizeTipCardResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddCardTransaction", ReplyAction:="http://tempuri.org/IVirtualClient/AddCardTransactionResponse")> _
    Function AddCardTransaction(ByVal request As AddCardTransactionRequest) As AddCardTransactionResponse

    ''' <summary>
    ''' No operation sets IsInitiating or IsTerminating, and the contract requires no session. The
    ''' channel therefore does not demand Login before other operations and does not close after
    ''' Logout.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/Login", ReplyAction:="http://tempuri.org/IVirtualClient/LoginResponse")> _
    Function Login(ByVal request As LoginRequest) As LoginResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/Logout", ReplyAction:="http://tempuri.org/IVirtualClient/LogoutResponse")> _
    Function Logout(ByVal request As LogoutRequest) As LogoutResponse

    ''' <summary>
    ''' GetLicenseID, GetLicense, LicenseHasFeature and GetLicenseFeature are separate license reads
    ''' with separate response types.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetLicenseID", ReplyAction:="http://tempuri.org/IVirtualClient/GetLicenseIDResponse")> _
    Function GetLicenseID(ByVal request As GetLicenseIDRequest) As GetLicenseIDResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetLicense", ReplyAction:="http://tempuri.org/IVirtualClient/GetLicenseResponse")> _
    Function GetLicense(ByVal request As GetLicenseRequest) As GetLicenseResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetLocalBrainDetails", ReplyAction:="http://tempuri.org/IVirtualClient/GetLocalBrainDetailsResponse")> _
    Function GetLocalBrainDetails(ByVal request As GetLocalBrainDetailsRequest) As GetLocalBrainDetailsResponse

    ''' <summary>
    ''' Clockout and Clockin use a lowercase second word, unlike GetEmployeesClockedIn further down.
    ''' Each casing is fixed in its Action.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/Clockout", ReplyAction:="http://tempuri.org/IVirtualClient/ClockoutResponse")> _
    Function Clockout(ByVal request As ClockoutRequest) As ClockoutResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/Clockin", ReplyAction:="http://tempuri.org/IVirtualClient/ClockinResponse")> _
    Function Clockin(ByVal request As ClockinRequest) As ClockinResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/LicenseHasFeature", ReplyAction:="http://tempuri.org/IVirtualClient/LicenseHasFeatureResponse")> _
    Function LicenseHasFeature(ByVal request As LicenseHasFeatureRequest) As LicenseHasFeatureResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetLicenseFeature", ReplyAction:="http://tempuri.org/IVirtualClient/GetLicenseFeatureResponse")> _
    Function GetLicenseFeature(ByVal request As GetLicenseFeatureRequest) As GetLicenseFeatureResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetMenuCategories", ReplyAction:="http://tempuri.org/IVirtualClient/GetMenuCategoriesResponse")> _
    Function GetMenuCategories(ByVal request As GetMenuCategoriesRequest) As GetMenuCategoriesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetDiscounts", ReplyAction:="http://tempuri.org/IVirtualClient/GetDiscountsResponse")> _
    Function GetDiscounts(ByVal request As GetDiscountsRequest) As GetDiscountsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetMenuItemsForCategory", ReplyAction:="http://tempuri.org/IVirtualClient/GetMenuItemsForCategoryResponse")> _
    Function GetMenuItemsForCategory(ByVal request As GetMenuItemsForCategoryRequest) As GetMenuItemsForCategoryResponse

    ''' <summary>
    ''' GetDataProviderList and GetData are two separate exchanges; any provider chosen from the
    ''' list has to be carried in GetData's request.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetDataProviderList", ReplyAction:="http://tempuri.org/IVirtualClient/GetDataProviderListResponse")> _
    Function GetDataProviderList(ByVal request As GetDataProviderListRequest) As GetDataProviderListResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetData", ReplyAction:="http://tempuri.org/IVirtualClient/GetDataResponse")> _
    Function GetData(ByVal request As GetDataRequest) As GetDataResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetEmployeesClockedIn", ReplyAction:="http://tempuri.org/IVirtualClient/GetEmployeesClockedInResponse")> _
    Function GetEmployeesClockedIn(ByVal request As GetEmployeesClockedInRequest) As GetEmployeesClockedInResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetMessages", ReplyAction:="http://tempuri.org/IVirtualClient/GetMessagesResponse")> _
    Function GetMessages(ByVal request As GetMessagesRequest) As GetMessagesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetCustomersByEmail", ReplyAction:="http://tempuri.org/IVirtualClient/GetCustomersByEmailResponse")> _
    Function GetCustomersByEmail(ByVal request As GetCustomersByEmailRequest) As GetCustomersByEmailResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetNewCustomers", ReplyAction:="http://tempuri.org/IVirtualClient/GetNewCustomersResponse")> _
    Function GetNewCustomers(ByVal request As GetNewCustomersRequest) As GetNewCustomersResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetCurrentCustomers", ReplyAction:="http://tempuri.org/IVirtualClient/GetCurrentCustomersResponse")> _
    Function GetCurrentCustomers(ByVal request As GetCurrentCustomersRequest) As GetCurrentCustomersResponse

    ''' <summary>
    ''' GetVersion, like every operation in this interface, is synchronous request-reply with no
    ''' fault contract.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetVersion", ReplyAction:="http://tempuri.org/IVirtualClient/GetVersionResponse")> _
    Function GetVersion(ByVal request As GetVersionRequest) As GetVersionResponse

End Interface
End Namespace
