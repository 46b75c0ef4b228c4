' Stand-in for the Dalbelio point-of-sale service (the "Brain"), not the real one.
' The service contract: only the operations lanvaVex calls, each with the same Action and
' ReplyAction as VC.IVirtualClient and the same request and response message types, so the
' client's full contract talks to this service unchanged (WCF dispatches by Action).
Imports System.ServiceModel
Imports lanvaVex.VC

<ServiceContract(Name:="IVirtualClient", [Namespace]:="http://tempuri.org/")>
Public Interface IBrain

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetSchema", ReplyAction:="http://tempuri.org/IVirtualClient/GetSchemaResponse")>
    Function GetSchema(ByVal request As GetSchemaRequest) As GetSchemaResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetVersion", ReplyAction:="http://tempuri.org/IVirtualClient/GetVersionResponse")>
    Function GetVersion(ByVal request As GetVersionRequest) As GetVersionResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetAllUsers", ReplyAction:="http://tempuri.org/IVirtualClient/GetAllUsersResponse")>
    Function GetAllUsers(ByVal request As GetAllUsersRequest) As GetAllUsersResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetEmployeesClockedIn", ReplyAction:="http://tempuri.org/IVirtualClient/GetEmployeesClockedInResponse")>
    Function GetEmployeesClockedIn(ByVal request As GetEmployeesClockedInRequest) As GetEmployeesClockedInResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetJobIDForUser", ReplyAction:="http://tempuri.org/IVirtualClient/GetJobIDForUserResponse")>
    Function GetJobIDForUser(ByVal request As GetJobIDForUserRequest) As GetJobIDForUserResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetTables", ReplyAction:="http://tempuri.org/IVirtualClient/GetTablesResponse")>
    Function GetTables(ByVal request As GetTablesRequest) As GetTablesResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/TrialCommit", ReplyAction:="http://tempuri.org/IVirtualClient/TrialCommitResponse")>
    Function TrialCommit(ByVal request As TrialCommitRequest) As TrialCommitResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/CommitPendingTicketWithNoTransaction", ReplyAction:="http://tempuri.org/IVirtualClient/CommitPendingTicketWithNoTransactionResponse")>
    Function CommitPendingTicketWithNoTransaction(ByVal request As CommitPendingTicketWithNoTransactionRequest) As CommitPendingTicketWithNoTransactionResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addMultipleToTicket", ReplyAction:="http://tempuri.org/IVirtualClient/addMultipleToTicketResponse")>
    Function addMultipleToTicket(ByVal request As addMultipleToTicketRequest) As addMultipleToTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/ReleaseHeldItems", ReplyAction:="http://tempuri.org/IVirtualClient/ReleaseHeldItemsResponse")>
    Function ReleaseHeldItems(ByVal request As ReleaseHeldItemsRequest) As ReleaseHeldItemsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTicket", ReplyAction:="http://tempuri.org/IVirtualClient/getTicketResponse")>
    Function getTicket(ByVal request As getTicketRequest) As getTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getTicketContents", ReplyAction:="http://tempuri.org/IVirtualClient/getTicketContentsResponse")>
    Function getTicketContents(ByVal request As getTicketContentsRequest) As getTicketContentsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getOpenTicketsByUserId", ReplyAction:="http://tempuri.org/IVirtualClient/getOpenTicketsByUserIdResponse")>
    Function getOpenTicketsByUserId(ByVal request As getOpenTicketsByUserIdRequest) As getOpenTicketsByUserIdResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getOpenTickets", ReplyAction:="http://tempuri.org/IVirtualClient/getOpenTicketsResponse")>
    Function getOpenTickets(ByVal request As getOpenTicketsRequest) As getOpenTicketsResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/getOpenTicketsByName", ReplyAction:="http://tempuri.org/IVirtualClient/getOpenTicketsByNameResponse")>
    Function getOpenTicketsByName(ByVal request As getOpenTicketsByNameRequest) As getOpenTicketsByNameResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetFreshSheet", ReplyAction:="http://tempuri.org/IVirtualClient/GetFreshSheetResponse")>
    Function GetFreshSheet(ByVal request As GetFreshSheetRequest) As GetFreshSheetResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/addTransactionToTicket", ReplyAction:="http://tempuri.org/IVirtualClient/addTransactionToTicketResponse")>
    Function addTransactionToTicket(ByVal request As addTransactionToTicketRequest) As addTransactionToTicketResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/GetPublicKey", ReplyAction:="http://tempuri.org/IVirtualClient/GetPublicKeyResponse")>
    Function GetPublicKey(ByVal request As GetPublicKeyRequest) As GetPublicKeyResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/AddCardTransaction", ReplyAction:="http://tempuri.org/IVirtualClient/AddCardTransactionResponse")>
    Function AddCardTransaction(ByVal request As AddCardTransactionRequest) As AddCardTransactionResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/FinalizeTipCard", ReplyAction:="http://tempuri.org/IVirtualClient/FinalizeTipCardResponse")>
    Function FinalizeTipCard(ByVal request As FinalizeTipCardRequest) As FinalizeTipCardResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/MakeGuestCheckForPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/MakeGuestCheckForPrinterResponse")>
    Function MakeGuestCheckForPrinter(ByVal request As MakeGuestCheckForPrinterRequest) As MakeGuestCheckForPrinterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/MakeTransactionReceiptForPrinter", ReplyAction:="http://tempuri.org/IVirtualClient/MakeTransactionReceiptForPrinterResponse")>
    Function MakeTransactionReceiptForPrinter(ByVal request As MakeTransactionReceiptForPrinterRequest) As MakeTransactionReceiptForPrinterResponse

    <OperationContract(Action:="http://tempuri.org/IVirtualClient/CloseTicket", ReplyAction:="http://tempuri.org/IVirtualClient/CloseTicketResponse")>
    Function CloseTicket(ByVal request As CloseTicketRequest) As CloseTicketResponse

End Interface
